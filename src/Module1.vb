Imports System.Drawing.Text
Partial Module Module1

    Public Structure AngelKing_Structure
        Dim Angel As String
        Dim Enochian As String
        Dim King As String
        Dim Name As String
        Dim Tribe As String
        Dim Direction As String
    End Structure
    ''' <summary>
    ''' Bounds are inclusive in VB, so (98) gives 99 slots, 0 to 98, and AngelKing(12) gives 13.
    ''' </summary>
    Public PTAngelKing(98) As Integer
    Public AngelKing(12) As AngelKing_Structure
    Public Row(27) As String
    Public EnochianCall(19) As String
    Public EnglishCall(19) As String
    Public PhoneticCall(19) As String
    Public PartiumTerrae(98) As String
    Public HumanName(98) As String
    Public Aethyr(30) As String
    Public PTName(98) As String
    Public PTServants(98) As Integer
    ''' <summary>
    ''' Declared without a type, so each element is an Object.
    ''' </summary>
    Public AethyrServants(30) 'Each servant needs its stats
    Public Animatron(256) As String 'Animation "memory"
    Public ColorAnimatron(256) As Color 'Animation colors
    Dim firstrun As Boolean
    Private _planetGlyph As Object
    <System.Runtime.InteropServices.DllImport("gdi32.dll")> _
    Public Function AddFontResource(ByVal lpszFilename As String) As Integer
    End Function
    ''' <summary>
    ''' p1 is never used, so every index reads and writes the same single field.
    ''' </summary>
    Private Property PlanetGlyph(p1 As Integer) As Object
        Get
            Return _planetGlyph
        End Get
        Set(value As Object)
            _planetGlyph = value
        End Set
    End Property

    Private Property PFC As PrivateFontCollection
    Private Property NewFont_FF As FontFamily
    ''' <summary>
    ''' Each call replaces PFC, so only the latest collection is held here. Families(0) takes the
    ''' first family found in the file.
    ''' </summary>
    Public Function CreateFont(ByVal name As String, ByVal style As FontStyle, _
                        ByVal size As Single, ByVal unit As GraphicsUnit) As Font
        'No try catch! the exception must get through to the user!!
        'load the font from file (not thru installation)
        PFC = New PrivateFontCollection()
        PFC.AddFontFile(name)
        ' this gives us a FontFamily object
        NewFont_FF = PFC.Families(0)
        ' and from that a Font object
        Return New Font(NewFont_FF, size, style, unit)
    End Function

    ''' <summary>
    ''' Blocks the calling thread for the whole time.
    ''' </summary>
    Public Sub Wait(milliseconds As Integer)
        System.Threading.Thread.Sleep(milliseconds)
    End Sub
End Module
