''' <summary>
''' Drives the shared main window through its key, aethyr and gematria controls and checks the text
''' they produce, together with the helpers GematricValue and ToLatin. Each test runs its steps on
''' the window's UI thread through Window.Run. Restore resets only the timer, zoom and tablet
''' colours, so bar values and text set here carry into later tests.
''' </summary>
Public Class CallTests
    Inherits WindowTest

    <Fact>
    Public Sub ClaveButtonShowsTheCallOfTheKey()
        Window.Run(Sub()
                       Dim F = Window.Form
                       ' The aethyr chosen here names key 19 later: with AethyrBar at 30, the
                       ' nineteenth key reads TEX.
                       F.AethyrBar.Value = 30
                       ' Going to 2 and then back to 1 makes sure the value really changes, so the
                       ' bar reacts even if it already stood at 1.
                       F.KeyBar.Value = 2
                       F.KeyBar.Value = 1
                       Assert.Equal("I", F.ClaveButton.Text)
                       F.ClaveButton.PerformClick()
                       Assert.Equal("I", F.TitleOutput.Text)
                       ' The output holds three versions of the call, Enochian, phonetic and
                       ' English, each separated by one blank line.
                       Assert.Equal(EnochianCall(1) & vbCrLf & vbCrLf & PhoneticCall(1) & vbCrLf & vbCrLf & EnglishCall(1), F.UserOutput.Text)
                       F.KeyBar.Value = 19
                       Assert.Equal("TEX", F.ClaveButton.Text)
                       F.ClaveButton.PerformClick()
                       Assert.Equal("TEX", F.TitleOutput.Text)
                       ' The aethyr's name is put before each version: with a space before the
                       ' Enochian and phonetic texts, and joined directly before the English one.
                       Assert.Equal("TEX " & EnochianCall(19) & vbCrLf & vbCrLf & "TEX " & PhoneticCall(19) & vbCrLf & vbCrLf & "TEX" & EnglishCall(19), F.UserOutput.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AethyrButtonShowsTheAethyrAndItsServants()
        Window.Run(Sub()
                       Dim F = Window.Form
                       ' The key is set to 19 first so that the aethyr change that follows renames
                       ' the Clave button as well as the Aethyr button.
                       F.KeyBar.Value = 19
                       F.AethyrBar.Value = 16
                       Assert.Equal("LEA", F.AethyrButton.Text)
                       Assert.Equal("LEA", F.ClaveButton.Text)
                       F.AethyrButton.PerformClick()
                       Assert.Equal("LEA", F.TitleOutput.Text)
                       ' Only substrings are checked, so the layout of the aethyr text is free to
                       ' change.
                       Assert.Contains("LEA", F.UserOutput.Text)
                       Assert.Contains("XVI", F.UserOutput.Text)
                       Assert.Contains("28390", F.UserOutput.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub GematriaOutputCountsTheWordUnderTheChosenTable()
        Window.Run(Sub()
                       Dim F = Window.Form
                       F.GematriaTableBox.SelectedItem = "HEBREW TRANSLATION VALUE"
                       F.GematriaBox.Text = "abba"
                       ' The output changes when the word changes and again when the table
                       ' changes, without any button press.
                       Assert.Equal("6", F.GematriaOutput.Text)
                       F.GematriaTableBox.SelectedItem = "GEMATRIC VALUE"
                       Assert.Equal("22", F.GematriaOutput.Text)
                       F.GematriaBox.Text = ""
                       ' An empty word counts as 0, not as an empty field.
                       Assert.Equal("0", F.GematriaOutput.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EachGematricTableCountsItsLettersAndLeavesOutTheRest()
        ' Tables, Values and JKUWYValues are matched by index, so all three arrays must keep the
        ' same order.
        Dim Tables = {"GEMATRIC VALUE", "HEBREW TRANSLATION VALUE", "GREEK TRANSLATION VALUE", "ENGLISH TRANSLATION VALUE", "GOLDEN DAWN VALUE", "AURUM SOLIS", "ALEISTER CROWLEY VALUE"}
        ' Z, A, X and @; the space and the digit count nothing in any table.
        Dim Values = {416, 68, 617, 14, 77, 165, 407}
        ' J, K, U, W and Y count nothing under the last three tables.
        Dim JKUWYValues = {560, 840, 840, 52, 0, 0, 0}
        Window.Run(Sub()
                       For T = 0 To 6
                           Window.Form.GematriaTableBox.SelectedItem = Tables(T)
                           ' GematricValue reads the table from the form's combo box, so the
                           ' selection must be made on the UI thread first; lower-case letters are
                           ' counted just like upper-case ones.
                           Assert.Equal(Values(T), GematricValue("zax@ 9"))
                           Assert.Equal(JKUWYValues(T), GematricValue("JKUWY"))
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub ToLatinUsesEachSubtractivePairAndOnlyOneTo3999()
        Window.Run(Sub()
                       ' 1994 breaks into M, CM, XC and IV, so one call covers three subtractive
                       ' pairs.
                       Assert.Equal("MCMXCIV", ToLatin(1994))
                       Assert.Equal("MMMCDXLIV", ToLatin(3444))
                       Assert.Equal("MMMDCCCLXXXVIII", ToLatin(3888))
                       Assert.Equal("XIX", ToLatin(19))
                       Assert.Equal("I", ToLatin(1))
                       ' Values outside 1 to 3999 give "N/A" at both ends of the range.
                       Assert.Equal("N/A", ToLatin(0))
                       Assert.Equal("N/A", ToLatin(4000))
                   End Sub)
    End Sub

End Class
