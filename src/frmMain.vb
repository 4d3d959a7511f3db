Namespace ScoopTheWeb

   ''' <summary>
   ''' The main window: the address box on its shadow band, the page text that Find searches, the
   ''' find panel and the link-filter panel.
   ''' </summary>
   Partial Class frmMain

      ''' <summary>1 while the info box is being updated; DateLimitPanel reads it with VolatileRead.</summary>
      Friend InfoBox_is_updating As Integer = 0

      Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
         ctl_FileMngr_SearchMain.SetMainForm(Me)
         ctl_DateLimit.AttachOwner(Me)
         AddHandler picCancel.Click, AddressOf ctl_FileMngr_SearchMain.CloseSearchPanel
      End Sub

   End Class

End Namespace
