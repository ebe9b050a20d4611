' Each test drives a real Form1: showing it raises Load, which sets the defaults,
' and every change to a control then truncates txtInput into txtOutput.
Public Class Form1Tests

    ''' <summary>
    ''' Thirty distinct characters, so every expected result is a slice of this string and a wrong
    ''' cut position shows up in the assertion.
    ''' </summary>
    Private Const Text30 As String = "abcdefghijklmnopqrstuvwxyz0123"

    ''' <summary>
    ''' Looks up the control by Name among the form's direct children only, so a nested or misspelt
    ''' name yields Nothing.
    ''' </summary>
    Private Shared Function Control(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls(name), T)
    End Function

    ''' <summary>
    ''' Show is needed so Load runs and sets the defaults before a test touches any control; callers
    ''' dispose the form through Using.
    ''' </summary>
    Private Shared Function ShownForm() As Text_Truncater.Form1
        Dim form As New Text_Truncater.Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartsWithMax20LeftAndNoIndicator()
        Using form = ShownForm()
            Control(Of TextBox)(form, "txtInput").Text = Text30
            Assert.Equal("Left", Control(Of ComboBox)(form, "cmbSide").Text)
            Assert.Equal("", Control(Of TextBox)(form, "txtIndicator").Text)
            ' With max 20 and an empty indicator, Left keeps the last 20 of the 30 characters,
            ' which is Substring(10).
            Assert.Equal(Text30.Substring(10), Control(Of TextBox)(form, "txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SideRightKeepsStartAndEndsWithIndicator()
        Using form = ShownForm()
            Control(Of TextBox)(form, "txtInput").Text = Text30
            Control(Of TextBox)(form, "txtIndicator").Text = "..."
            Control(Of ComboBox)(form, "cmbSide").SelectedItem = "Right"
            ' Right keeps the start: 17 characters plus the 3-character indicator make exactly 20.
            Assert.Equal(Text30.Substring(0, 17) & "...", Control(Of TextBox)(form, "txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SideLeftPutsIndicatorBeforeEndOfText()
        Using form = ShownForm()
            Control(Of TextBox)(form, "txtIndicator").Text = "..."
            Control(Of TextBox)(form, "txtInput").Text = Text30
            ' Mirror of the Right case: the indicator comes first, then the last 17 characters, so
            ' 3 + 17 = 20.
            Assert.Equal("..." & Text30.Substring(13), Control(Of TextBox)(form, "txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LineByLineCutsEachLineAndLeavesFittingLines()
        Using form = ShownForm()
            Control(Of TextBox)(form, "txtIndicator").Text = "..."
            ' Lines of 30, 20 and 5 characters: only the first exceeds the limit, so a line
            ' exactly at max stays whole.
            Control(Of TextBox)(form, "txtInput").Lines = {Text30, Text30.Substring(0, 20), "short"}
            Control(Of CheckBox)(form, "chkLineByLine").Checked = True
            Assert.Equal({"..." & Text30.Substring(13), Text30.Substring(0, 20), "short"},
                         Control(Of TextBox)(form, "txtOutput").Lines)
        End Using
    End Sub

    <Fact>
    Public Sub IndicatorThatLeavesNoRoomIsCutToMax()
        Using form = ShownForm()
            Control(Of TextBox)(form, "txtInput").Text = Text30
            Control(Of TextBox)(form, "txtIndicator").Text = "..."
            ' At max 2 the 3-character indicator alone is too long, so it is cut to two dots; at 0
            ' nothing is left.
            Control(Of NumericUpDown)(form, "numLength").Value = 2
            Assert.Equal("..", Control(Of TextBox)(form, "txtOutput").Text)
            Control(Of NumericUpDown)(form, "numLength").Value = 0
            Assert.Equal("", Control(Of TextBox)(form, "txtOutput").Text)
        End Using
    End Sub
End Class
