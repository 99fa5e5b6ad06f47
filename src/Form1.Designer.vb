<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtVariables = New System.Windows.Forms.TextBox()
        Me.btnSubmenu = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'txtVariables
        '
        Me.txtVariables.Location = New System.Drawing.Point(12, 41)
        Me.txtVariables.Multiline = True
        Me.txtVariables.Name = "txtVariables"
        Me.txtVariables.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtVariables.Size = New System.Drawing.Size(460, 308)
        Me.txtVariables.TabIndex = 0
        Me.txtVariables.WordWrap = False
        '
        'btnSubmenu
        '
        Me.btnSubmenu.Image = My.Resources.Resources.HierarchyTracking_13282
        Me.btnSubmenu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSubmenu.Location = New System.Drawing.Point(12, 12)
        Me.btnSubmenu.Name = "btnSubmenu"
        Me.btnSubmenu.Size = New System.Drawing.Size(110, 23)
        Me.btnSubmenu.TabIndex = 1
        Me.btnSubmenu.Text = "New submenu"
        Me.btnSubmenu.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.Save_6530
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(391, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(81, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "rpy"
        Me.SaveFileDialog1.Filter = "Ren'Py script (*.rpy)|*.rpy"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnSubmenu)
        Me.Controls.Add(Me.txtVariables)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RenPyCheatMaker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtVariables As System.Windows.Forms.TextBox
    Friend WithEvents btnSubmenu As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
