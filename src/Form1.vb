Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set this before anything calls TruncateText, because TruncateText reads
        ' cmbSide.SelectedItem.
        cmbSide.SelectedIndex = 0
        numLength.Value = 20
        TruncateText()
    End Sub

    Private Sub AnyControlChanged(sender As Object, e As EventArgs) Handles txtInput.TextChanged, txtIndicator.TextChanged, numLength.ValueChanged, cmbSide.SelectedIndexChanged, chkLineByLine.CheckedChanged
        TruncateText()
    End Sub

    ' Handles both multiple lines and limiting the length
    Private Sub TruncateText()

        Dim maxLength As Integer = Convert.ToInt32(numLength.Value)
        Dim indicator As String = txtIndicator.Text
        Dim truncateFromRight As Boolean = (cmbSide.SelectedItem.ToString() = "Right")

        If chkLineByLine.Checked Then
            Dim result As New List(Of String)()

            For Each line In txtInput.Lines
                result.Add(TruncateLine(line, maxLength, indicator, truncateFromRight))
            Next

            ' Put lines seperately
            txtOutput.Lines = result.ToArray()
        Else
            'Put everything as one block of text
            txtOutput.Text = TruncateLine(txtInput.Text, maxLength, indicator, truncateFromRight)
        End If
    End Sub

    Private Function TruncateLine(text As String, maxLen As Integer, indicator As String, truncateFromRight As Boolean) As String
        ' All lines are different length so sometimes they are longer and sometimes they are shorter
        ' But if txtInput is longer than what we set then we need to truncate it
        If text.Length <= maxLen Then
            ' Text that already fits gets no indicator.
            Return text
        End If

        ' Set the character length - we give space for the indicator
        Dim trimmedLength As Integer = maxLen - indicator.Length

        ' Catch errors if trimmedLength is smaller than or 0
        ' If indicator is the same size as Max Length of text
        If trimmedLength <= 0 Then
            ' If the indicator leaves no room for text, return just the indicator cut to maxLen,
            ' e.g. max 2 with "..." gives "..", and max 0 gives "".
            Return indicator.Substring(0, Math.Min(maxLen, indicator.Length))
        End If

        If truncateFromRight Then
            Return text.Substring(0, trimmedLength) & indicator
        Else
            ' Keep the last trimmedLength characters, e.g. 30 characters, max 20 and "..." give
            ' "..." plus the last 17.
            Return indicator & text.Substring(text.Length - trimmedLength)
        End If
    End Function
End Class
