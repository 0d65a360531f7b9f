' Declares public fixed-size arrays of structured and string records that the rest of the program
' shares by name.
Partial Module DataStructure

    Public GoodAngel(49) As GoodAngel_Structure

    Public TabulaBonorum(7, 7) As TabulaBonorum_Structure

    ''' <summary>
    ''' Bounds are upper indices, so each word array holds 2301 entries and Month holds 13, index 0
    ''' included.
    ''' </summary>
    Public EWord(2300), ETranslation(2300), EWhere(2300), Month(12) As String

    Public LocationPlace(99) As Location_Structure

    Public City(700) As Location_Structure

    Public CellAttrib(700) As sides_structure

End Module
