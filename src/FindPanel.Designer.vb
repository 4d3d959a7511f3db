<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindPanel
   Inherits System.Windows.Forms.UserControl

   'UserControl overrides dispose to clean up the component list.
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
      Me.txt_Find = New System.Windows.Forms.TextBox
      Me.ctl_Sep_Top_Top = New Separator
      Me.ctl__DropShadow1 = New DropShadow
      Me.lbl_NoMatches = New System.Windows.Forms.Label
      Me.cmd_Dir_Cancel = New HighlightButton
      Me.cmd_Dir_Find = New HighlightButton
      Me.SuspendLayout()
      '
      'txt_Find
      '
      Me.txt_Find.BackColor = System.Drawing.SystemColors.Window
      Me.txt_Find.Location = New System.Drawing.Point(8, 25)
      Me.txt_Find.Name = "txt_Find"
      Me.txt_Find.Size = New System.Drawing.Size(262, 20)
      Me.txt_Find.TabIndex = 0
      '
      'ctl_Sep_Top_Top
      '
      Me.ctl_Sep_Top_Top.Location = New System.Drawing.Point(6, 20)
      Me.ctl_Sep_Top_Top.Name = "ctl_Sep_Top_Top"
      Me.ctl_Sep_Top_Top.Style = Separator.SepStyle.Horizontal
      Me.ctl_Sep_Top_Top.Size = New System.Drawing.Size(275, 2)
      Me.ctl_Sep_Top_Top.TabIndex = 114
      '
      'ctl__DropShadow1
      '
      Me.ctl__DropShadow1.BackColor = System.Drawing.Color.Transparent
      Me.ctl__DropShadow1.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ctl__DropShadow1.Location = New System.Drawing.Point(0, 0)
      Me.ctl__DropShadow1.Name = "ctl__DropShadow1"
      Me.ctl__DropShadow1.Size = New System.Drawing.Size(284, 114)
      Me.ctl__DropShadow1.TabIndex = 118
      '
      'lbl_NoMatches
      '
      Me.lbl_NoMatches.AutoSize = True
      Me.lbl_NoMatches.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(131, Byte), Integer))
      Me.lbl_NoMatches.ForeColor = System.Drawing.Color.WhiteSmoke
      Me.lbl_NoMatches.Location = New System.Drawing.Point(99, 52)
      Me.lbl_NoMatches.Name = "lbl_NoMatches"
      Me.lbl_NoMatches.Size = New System.Drawing.Size(65, 13)
      Me.lbl_NoMatches.TabIndex = 119
      Me.lbl_NoMatches.Text = "No results"
      Me.lbl_NoMatches.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.lbl_NoMatches.Visible = False
      '
      'cmd_Dir_Cancel
      '
      Me.cmd_Dir_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(143, Byte), Integer))
      Me.cmd_Dir_Cancel.SetImage(ImageResources.Bitmap056())
      Me.cmd_Dir_Cancel.Location = New System.Drawing.Point(188, 63)
      Me.cmd_Dir_Cancel.Name = "cmd_Dir_Cancel"
      Me.cmd_Dir_Cancel.Size = New System.Drawing.Size(70, 31)
      Me.cmd_Dir_Cancel.TabIndex = 2
      '
      'cmd_Dir_Find
      '
      Me.cmd_Dir_Find.BackColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(143, Byte), Integer))
      Me.cmd_Dir_Find.SetImage(ImageResources.Bitmap057())
      Me.cmd_Dir_Find.Location = New System.Drawing.Point(18, 63)
      Me.cmd_Dir_Find.Name = "cmd_Dir_Find"
      Me.cmd_Dir_Find.Size = New System.Drawing.Size(70, 31)
      Me.cmd_Dir_Find.TabIndex = 1
      '
      'FindPanel
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.Controls.Add(Me.lbl_NoMatches)
      Me.Controls.Add(Me.cmd_Dir_Cancel)
      Me.Controls.Add(Me.txt_Find)
      Me.Controls.Add(Me.cmd_Dir_Find)
      Me.Controls.Add(Me.ctl_Sep_Top_Top)
      Me.Controls.Add(Me.ctl__DropShadow1)
      Me.Name = "PageSwitch"
      Me.Size = New System.Drawing.Size(284, 114)
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents ctl_Sep_Top_Top As Separator
   Friend WithEvents cmd_Dir_Find As HighlightButton
   Friend WithEvents txt_Find As System.Windows.Forms.TextBox
   Friend WithEvents cmd_Dir_Cancel As HighlightButton
   Friend WithEvents ctl__DropShadow1 As DropShadow
   Friend WithEvents lbl_NoMatches As System.Windows.Forms.Label

End Class
