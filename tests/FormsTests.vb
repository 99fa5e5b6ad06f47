<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms through their default instances, clicking buttons as a user would, then
''' checks the variable box text or the saved script.
''' </summary>
Public Class FormsTests

    ''' <summary>Opens New submenu from the main window, as a user does, and types a title before Create.</summary>
    Private Shared Function CreateSubmenu(title As String) As String
        Dim dialog = MyProject.Forms.AddSubmenu
        ' ShowDialog blocks until the dialog closes, so the test acts from VisibleChanged once the
        ' dialog appears; the first check skips the event raised when it hides.
        Dim typeAndCreate As EventHandler = Sub()
                                                If Not dialog.Visible Then Return
                                                dialog.txtName.Text = title
                                                dialog.btnCreate.PerformClick()
                                                ' If Create left the dialog open, Cancel closes it
                                                ' so ShowDialog returns rather than waiting.
                                                If dialog.Visible Then dialog.btnCancel.PerformClick()
                                            End Sub
        AddHandler dialog.VisibleChanged, typeAndCreate
        MyProject.Forms.Form1.btnSubmenu.PerformClick()
        ' Unhooked so later tests that show the dialog themselves are not typed into.
        RemoveHandler dialog.VisibleChanged, typeAndCreate
        Return MyProject.Forms.Form1.txtVariables.Text
    End Function

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the shared main window
    ''' shown and an empty variable box.
    ''' </summary>
    Public Sub New()
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.txtVariables.Text = ""
    End Sub

    <Fact>
    Public Sub NewSubmenuAppendsTitleAndCloseOnNewLines()
        Assert.Equal("<Stats" & vbNewLine & ">", CreateSubmenu("Stats"))
        Assert.Equal("", MyProject.Forms.AddSubmenu.txtName.Text)
        ' The second submenu goes on a new line after the first one's closing >.
        Assert.Equal("<Stats" & vbNewLine & ">" & vbNewLine & "<Cash" & vbNewLine & ">", CreateSubmenu("Cash"))
    End Sub

    <Fact>
    Public Sub EmptyTitleLeavesBoxUnchangedAndDialogOpen()
        MyProject.Forms.Form1.txtVariables.Text = "money = 1000"
        Dim dialog = MyProject.Forms.AddSubmenu
        dialog.Show()
        dialog.btnCreate.PerformClick()
        Assert.True(dialog.Visible)
        Assert.Equal("money = 1000", MyProject.Forms.Form1.txtVariables.Text)
        dialog.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTemplateThenMenu()
        Dim form = MyProject.Forms.Form1
        form.txtVariables.Text = "money = 1000" & vbNewLine & "  <Stats" & vbNewLine & "strength = 99" & vbNewLine &
            "" & vbNewLine & "name = ""Bob[1]"" {b}" & vbNewLine & ">"
        Dim file = IO.Path.GetTempFileName()
        form.SaveScript(file)
        ' Leading spaces and the blank line are dropped, and the caption gets \", [[ and {{ while
        ' the $ statement keeps the text as typed. Choices inside Stats sit at level 3, twelve
        ' spaces.
        Dim expected = MySettings.Default.MainCheat & vbNewLine &
            "    ""money = 1000"":" & vbNewLine &
            "        $ money = 1000" & vbNewLine &
            "        jump CheatMenu" & vbNewLine &
            "    ""Stats"":" & vbNewLine &
            "        menu:" & vbNewLine &
            "            ""strength = 99"":" & vbNewLine &
            "                $ strength = 99" & vbNewLine &
            "                jump CheatMenu" & vbNewLine &
            "            ""name = \""Bob[[1]\"" {{b}"":" & vbNewLine &
            "                $ name = ""Bob[1]"" {b}" & vbNewLine &
            "                jump CheatMenu" & vbNewLine &
            "            ""Back"":" & vbNewLine &
            "                jump CheatMenu" & vbNewLine &
            "    ""Close"":" & vbNewLine &
            "        return" & vbNewLine
        Assert.Equal(expected, IO.File.ReadAllText(file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub EmptyBoxOrStrayCloseGivesCloseAlone()
        Dim closeAlone = "    ""Close"":" & vbNewLine & "        return" & vbNewLine
        Assert.Equal(closeAlone, MyProject.Forms.Form1.BuildMenu())
        ' The whitespace-only line is trimmed away and the > with no open submenu adds nothing, so
        ' only Close remains.
        MyProject.Forms.Form1.txtVariables.Text = " " & vbNewLine & ">"
        Assert.Equal(closeAlone, MyProject.Forms.Form1.BuildMenu())
    End Sub
End Class
