' Turns a string into one number by adding up a per-character value taken from one of seven fixed
' letter tables. The table is not passed in. It is chosen from the text currently shown in
' MainForm's GematriaTableBox, so the same input gives a different result when the user switches
' tables. The function walks the string one character at a time and finds each character in the
' chosen table through nested Select Case blocks. It adds each value to a running total, which
' becomes the return value, and keeps no state between calls.
Partial Module Module1

    ''' <summary>
    ''' Sums one value per character of Text, using the table picked by MainForm.GematriaTableBox's text.
    ''' Letters match regardless of case, and any character a table does not list adds zero. For
    ''' example, "abba" under HEBREW TRANSLATION VALUE gives 1 + 2 + 2 + 1 = 6. If the combo text
    ''' matches no table, every character adds zero and the result is 0.
    ''' </summary>
    Public Function GematricValue(ByVal Text As String) As Integer
        ' Add holds one character's value and Total is the running sum returned at the end. Both
        ' are Integer, so every table value and the final result are whole numbers.
        Dim TextLen, I, Total, Add As Integer
        ' Len returns 0 for an empty string and also for Nothing. In either case the loop body
        ' never runs and the function returns 0.
        TextLen = Len(Text)
        Total = 0

        For I = 1 To TextLen
            ' Resetting Add for each character is what makes unlisted characters such as digits,
            ' spaces and punctuation add zero. Without it, they would repeat the previous
            ' character's value.
            Add = 0
            ' The combo's text is read again for every character rather than once before the loop.
            ' It is compared against the literal table names, so any other spelling or spacing
            ' falls through every case and leaves Add at zero.
            Select Case MainForm.GematriaTableBox.Text
                Case "GEMATRIC VALUE"
                    ' UCase folds the single character so that "d" and "D" both hit Case "D".
                    ' Letters that share a Case line, such as C and K, score the same. Example:
                    ' "Dog" gives 4 + 30 + 9 = 43. Only this table and the Greek, Golden Dawn and
                    ' Aurum Solis tables list "@".
                    Select Case UCase(Mid(Text, I, 1))
                        Case "D" : Add = 4
                        Case "C", "K" : Add = 300
                        Case "H" : Add = 1
                        Case "Q" : Add = 40
                        Case "X" : Add = 400
                        Case "P" : Add = 8
                        Case "L" : Add = 40
                        Case "G" : Add = 9
                        Case "Z" : Add = 1
                        Case "S" : Add = 10
                        Case "O" : Add = 30
                        Case "N" : Add = 50
                        Case "Y", "J", "I" : Add = 60
                        Case "U", "W", "V" : Add = 70
                        Case "M" : Add = 90
                        Case "R" : Add = 100
                        Case "F" : Add = 300
                        Case "T" : Add = 400
                        Case "B" : Add = 5
                        Case "A" : Add = 6
                        Case "E" : Add = 7
                        Case "@" : Add = 9
                    End Select

                Case "HEBREW TRANSLATION VALUE"
                    ' Hebrew and Greek agree on every shared letter except X, which is 60 here and
                    ' 600 there. Hebrew also has no entry for "@".
                    Select Case UCase(Mid(Text, I, 1))
                        Case "D" : Add = 4
                        Case "C", "K" : Add = 20
                        Case "H" : Add = 8
                        Case "Q" : Add = 90
                        Case "X" : Add = 60
                        Case "P" : Add = 80
                        Case "L" : Add = 30
                        Case "G" : Add = 3
                        Case "Z" : Add = 7
                        Case "S" : Add = 200
                        Case "O" : Add = 70
                        Case "N" : Add = 50
                        Case "Y", "J", "I" : Add = 10
                        Case "U", "W", "V" : Add = 400
                        Case "M" : Add = 40
                        Case "R" : Add = 100
                        Case "F" : Add = 6
                        Case "T" : Add = 300
                        Case "B" : Add = 2
                        Case "A" : Add = 1
                        Case "E" : Add = 5
                    End Select

                Case "GREEK TRANSLATION VALUE"
                    ' Example: "xi" gives 600 + 10 = 610 here, while the same word gives 60 + 10 =
                    ' 70 under HEBREW TRANSLATION VALUE.
                    Select Case UCase(Mid(Text, I, 1))
                        Case "D" : Add = 4
                        Case "C", "K" : Add = 20
                        Case "H" : Add = 8
                        Case "Q" : Add = 90
                        Case "X" : Add = 600
                        Case "P" : Add = 80
                        Case "L" : Add = 30
                        Case "G" : Add = 3
                        Case "Z" : Add = 7
                        Case "S" : Add = 200
                        Case "O" : Add = 70
                        Case "N" : Add = 50
                        Case "Y", "J", "I" : Add = 10
                        Case "U", "W", "V" : Add = 400
                        Case "M" : Add = 40
                        Case "R" : Add = 100
                        Case "F" : Add = 6
                        Case "T" : Add = 300
                        Case "B" : Add = 2
                        Case "A" : Add = 1
                        Case "E" : Add = 5
                        Case "@" : Add = 9
                    End Select

                Case "ENGLISH TRANSLATION VALUE"
                    ' English gives the value 6 to F, X, U, W and V alike, so "fox" scores 6 + 70
                    ' + 6 = 82.
                    Select Case UCase(Mid(Text, I, 1))
                        Case "D" : Add = 4
                        Case "C", "K" : Add = 20
                        Case "H" : Add = 5
                        Case "Q" : Add = 100
                        Case "X" : Add = 6
                        Case "P" : Add = 80
                        Case "L" : Add = 30
                        Case "G" : Add = 3
                        Case "Z" : Add = 7
                        Case "S" : Add = 60
                        Case "O" : Add = 70
                        Case "N" : Add = 50
                        Case "Y", "J", "I" : Add = 10
                        Case "U", "W", "V" : Add = 6
                        Case "M" : Add = 40
                        Case "R" : Add = 200
                        Case "F" : Add = 6
                        Case "T" : Add = 9
                        Case "B" : Add = 2
                        Case "A" : Add = 1
                        Case "E" : Add = 5
                    End Select

                Case "GOLDEN DAWN VALUE"
                    ' Golden Dawn lists every letter A to Z individually, and J, K, U, W and Y are
                    ' set to 0 explicitly, which scores the same as an unlisted character. Apart
                    ' from those five letters and "@" = 9, its values match the Hebrew table.
                    ' Example: "jay" gives 0 + 1 + 0 = 1.
                    Select Case UCase(Mid(Text, I, 1))
                        Case "A" : Add = 1
                        Case "B" : Add = 2
                        Case "C" : Add = 20
                        Case "D" : Add = 4
                        Case "E" : Add = 5
                        Case "F" : Add = 6
                        Case "G" : Add = 3
                        Case "H" : Add = 8
                        Case "I" : Add = 10
                        Case "J" : Add = 0
                        Case "K" : Add = 0
                        Case "L" : Add = 30
                        Case "M" : Add = 40
                        Case "N" : Add = 50
                        Case "O" : Add = 70
                        Case "P" : Add = 80
                        Case "Q" : Add = 90
                        Case "R" : Add = 100
                        Case "S" : Add = 200
                        Case "T" : Add = 300
                        Case "U" : Add = 0
                        Case "V" : Add = 400
                        Case "W" : Add = 0
                        Case "X" : Add = 60
                        Case "Y" : Add = 0
                        Case "Z" : Add = 7
                        Case "@" : Add = 9
                    End Select

                Case "AURUM SOLIS"
                    ' Aurum Solis assigns its own values. Example: "bad" gives 1 + 6 + 4 = 11 here
                    ' but 2 + 1 + 4 = 7 under the Hebrew table.
                    Select Case UCase(Mid(Text, I, 1))
                        Case "A" : Add = 6
                        Case "B" : Add = 1
                        Case "C" : Add = 2
                        Case "D" : Add = 4
                        Case "E" : Add = 7
                        Case "F" : Add = 5
                        Case "G" : Add = 3
                        Case "H" : Add = 10
                        Case "I" : Add = 9
                        Case "J" : Add = 0
                        Case "K" : Add = 0
                        Case "L" : Add = 20
                        Case "M" : Add = 8
                        Case "N" : Add = 50
                        Case "O" : Add = 70
                        Case "P" : Add = 30
                        Case "Q" : Add = 40
                        Case "R" : Add = 80
                        Case "S" : Add = 200
                        Case "T" : Add = 300
                        Case "U" : Add = 0
                        Case "V" : Add = 100
                        Case "W" : Add = 0
                        Case "X" : Add = 60
                        Case "Y" : Add = 0
                        Case "Z" : Add = 90
                        Case "@" : Add = 9
                    End Select

                Case "ALEISTER CROWLEY VALUE"
                    ' These are the same values as GEMATRIC VALUE, except that J, K, U, W and Y
                    ' are 0 and "@" is not listed. Example: "key" gives 0 + 7 + 0 = 7 here but 300
                    ' + 7 + 60 = 367 under GEMATRIC VALUE.
                    Select Case UCase(Mid(Text, I, 1))
                        Case "A" : Add = 6
                        Case "B" : Add = 5
                        Case "C" : Add = 300
                        Case "D" : Add = 4
                        Case "E" : Add = 7
                        Case "F" : Add = 300
                        Case "G" : Add = 9
                        Case "H" : Add = 1
                        Case "I" : Add = 60
                        Case "J" : Add = 0
                        Case "K" : Add = 0
                        Case "L" : Add = 40
                        Case "M" : Add = 90
                        Case "N" : Add = 50
                        Case "O" : Add = 30
                        Case "P" : Add = 8
                        Case "Q" : Add = 40
                        Case "R" : Add = 100
                        Case "S" : Add = 10
                        Case "T" : Add = 400
                        Case "U" : Add = 0
                        Case "V" : Add = 70
                        Case "W" : Add = 0
                        Case "X" : Add = 400
                        Case "Y" : Add = 0
                        Case "Z" : Add = 1
                    End Select

            End Select
            ' Add is summed whether or not any table matched, so characters outside every table
            ' leave Total unchanged.
            Total = Total + Add
        Next I
        ' Assigning to the function name sets the return value. When no table matched or the text
        ' was empty, Total is still its initial 0.
        GematricValue = Total
    End Function

End Module
