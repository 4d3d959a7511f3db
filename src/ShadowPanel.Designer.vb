<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShadowPanel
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
      Me.ctl__DropShadow1 = New DropShadow
      Me.SuspendLayout()
      '
      'ctl__DropShadow1
      '
      Me.ctl__DropShadow1.BackColor = System.Drawing.Color.Gray
      Me.ctl__DropShadow1.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ctl__DropShadow1.Location = New System.Drawing.Point(0, 0)
      Me.ctl__DropShadow1.Name = "ctl__DropShadow1"
      Me.ctl__DropShadow1.Size = New System.Drawing.Size(571, 79)
      Me.ctl__DropShadow1.TabIndex = 5
      '
      'ShadowPanel
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.Controls.Add(Me.ctl__DropShadow1)
      Me.Name = "ShadowPanel"
      Me.Size = New System.Drawing.Size(571, 79)
      Me.ResumeLayout(False)

   End Sub
   Friend WithEvents ctl__DropShadow1 As DropShadow

End Class
