Public Class AddSubmenu

    ''' <summary>
    ''' An empty title does nothing and leaves the dialog open; otherwise a title such as Stats
    ''' becomes "&lt;Stats", a line break and "&gt;", appended to the main window's variable box.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        If Not txtName.Text = "" Then
            Dim newCategory = "<" & txtName.Text & vbNewLine & ">"
            ' An empty box has zero lines, so the first entry gets no leading line break.
            Dim lCount = Form1.txtVariables.Lines.Count()
            Dim additionalString As String = ""

            ' Do not allow a line break if nothing exists
            If lCount = 0 Then
                additionalString = ""
            Else
                additionalString = vbNewLine
            End If

            With Form1.txtVariables
                .AppendText(additionalString & newCategory)
            End With

            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Runs on every close, whether by Create, Cancel or the window frame.
    ''' </summary>
    Private Sub AddSubmenu_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        txtName.Text = Nothing
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
