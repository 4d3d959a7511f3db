Namespace ScoopTheWeb

   <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
   Partial Class frmMain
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
         Me.txtAddress = New System.Windows.Forms.TextBox
         Me.picCancel = New System.Windows.Forms.PictureBox
         Me.ctl_ShadowPanel = New ShadowPanel
         Me.txtPage = New System.Windows.Forms.TextBox
         Me.ctl_FileMngr_SearchMain = New FindPanel
         Me.ctl_DateLimit = New DateLimitPanel
         CType(Me.picCancel, System.ComponentModel.ISupportInitialize).BeginInit()
         Me.SuspendLayout()
         '
         'txtAddress
         '
         Me.txtAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
         Me.txtAddress.Location = New System.Drawing.Point(12, 28)
         Me.txtAddress.Name = "txtAddress"
         Me.txtAddress.Size = New System.Drawing.Size(836, 20)
         Me.txtAddress.TabIndex = 0
         '
         'picCancel
         '
         Me.picCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
         Me.picCancel.Enabled = False
         Me.picCancel.Image = ImageResources.Bitmap056()
         Me.picCancel.Location = New System.Drawing.Point(856, 25)
         Me.picCancel.Name = "picCancel"
         Me.picCancel.Size = New System.Drawing.Size(26, 26)
         Me.picCancel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
         Me.picCancel.TabIndex = 1
         Me.picCancel.Visible = False
         '
         'ctl_ShadowPanel
         '
         Me.ctl_ShadowPanel.Dock = System.Windows.Forms.DockStyle.Top
         Me.ctl_ShadowPanel.Location = New System.Drawing.Point(0, 0)
         Me.ctl_ShadowPanel.Name = "ctl_ShadowPanel"
         Me.ctl_ShadowPanel.Size = New System.Drawing.Size(895, 79)
         Me.ctl_ShadowPanel.TabIndex = 2
         '
         'txtPage
         '
         Me.txtPage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
         Me.txtPage.HideSelection = False
         Me.txtPage.Location = New System.Drawing.Point(12, 90)
         Me.txtPage.Multiline = True
         Me.txtPage.Name = "txtPage"
         Me.txtPage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
         Me.txtPage.Size = New System.Drawing.Size(560, 458)
         Me.txtPage.TabIndex = 3
         '
         'ctl_FileMngr_SearchMain
         '
         Me.ctl_FileMngr_SearchMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
         Me.ctl_FileMngr_SearchMain.Location = New System.Drawing.Point(584, 90)
         Me.ctl_FileMngr_SearchMain.Name = "ctl_FileMngr_SearchMain"
         Me.ctl_FileMngr_SearchMain.Size = New System.Drawing.Size(284, 114)
         Me.ctl_FileMngr_SearchMain.TabIndex = 4
         '
         'ctl_DateLimit
         '
         Me.ctl_DateLimit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
         Me.ctl_DateLimit.Location = New System.Drawing.Point(584, 215)
         Me.ctl_DateLimit.Name = "ctl_DateLimit"
         Me.ctl_DateLimit.Size = New System.Drawing.Size(299, 93)
         Me.ctl_DateLimit.TabIndex = 5
         '
         'frmMain
         '
         Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
         Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
         Me.ClientSize = New System.Drawing.Size(895, 560)
         Me.Controls.Add(Me.txtAddress)
         Me.Controls.Add(Me.picCancel)
         Me.Controls.Add(Me.ctl_ShadowPanel)
         Me.Controls.Add(Me.txtPage)
         Me.Controls.Add(Me.ctl_FileMngr_SearchMain)
         Me.Controls.Add(Me.ctl_DateLimit)
         Me.Name = "frmMain"
         CType(Me.picCancel, System.ComponentModel.ISupportInitialize).EndInit()
         Me.ResumeLayout(False)
         Me.PerformLayout()

      End Sub
      Friend WithEvents txtAddress As System.Windows.Forms.TextBox
      Friend WithEvents picCancel As System.Windows.Forms.PictureBox
      Friend WithEvents ctl_ShadowPanel As ShadowPanel
      Friend WithEvents txtPage As System.Windows.Forms.TextBox
      Friend WithEvents ctl_FileMngr_SearchMain As FindPanel
      Friend WithEvents ctl_DateLimit As DateLimitPanel

   End Class

End Namespace
