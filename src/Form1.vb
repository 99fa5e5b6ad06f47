Public Class Form1

    Private Sub btnSubmenu_Click(sender As Object, e As EventArgs) Handles btnSubmenu.Click
        AddSubmenu.ShowDialog()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SaveScript(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes the template in My.Settings.MainCheat, a line break and the menu built from the variable box.
    ''' </summary>
    Friend Sub SaveScript(fileName As String)
        IO.File.WriteAllText(fileName, My.Settings.MainCheat & vbNewLine & BuildMenu())
    End Sub

    ''' <summary>
    ''' Turns the variable box into the choices under the template's "menu:". A line "&lt;Title" opens a
    ''' submenu, "&gt;" closes it with a "Back" choice, any other line is a Python statement; "Close" ends the menu.
    ''' </summary>
    Friend Function BuildMenu() As String
        Dim menu As New System.Text.StringBuilder()
        Dim level = 1

        For Each line In txtVariables.Lines.Select(Function(l) l.Trim()).Where(Function(l) l <> "")
            If line.StartsWith("<") Then
                AddChoice(menu, level, line.Substring(1), "menu:")
                level += 2
            ElseIf line = ">" Then
                ' A ">" with no open submenu closes nothing
                If level > 1 Then
                    AddChoice(menu, level, "Back", "jump CheatMenu")
                    level -= 2
                End If
            Else
                AddChoice(menu, level, line, "$ " & line, "jump CheatMenu")
            End If
        Next

        AddChoice(menu, 1, "Close", "return")
        Return menu.ToString()
    End Function

    ''' <summary>
    ''' Appends a choice at the given level (4 spaces each) with its body one level further in.
    ''' The caption is escaped for a Ren'Py string: quotes, and the [ and { that start substitutions and tags.
    ''' </summary>
    Private Sub AddChoice(menu As System.Text.StringBuilder, level As Integer, caption As String, ParamArray body() As String)
        caption = caption.Replace("""", "\""").Replace("[", "[[").Replace("{", "{{")
        menu.Append(Space(4 * level) & """" & caption & """:" & vbNewLine)
        For Each statement In body
            menu.Append(Space(4 * (level + 1)) & statement & vbNewLine)
        Next
    End Sub
End Class
