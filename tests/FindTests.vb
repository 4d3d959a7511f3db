''' <summary>
''' Drives the find panel on an open main window through its Find button, Enter, F3 and Cancel. It
''' checks the selection made in txtPage, the no-matches label, picCancel and the form's Accept and
''' Cancel buttons. KeyDown passes keys to txt_Find by calling its protected OnKeyDown.
''' </summary>
Public Class FindTests

   Private Shared Sub KeyDown(ByVal f As ScoopTheWeb.frmMain, ByVal key As Keys)
      Raise(f.ctl_FileMngr_SearchMain.txt_Find, "OnKeyDown", New KeyEventArgs(key))
   End Sub

   <Fact>
   Public Sub FindThenF3FindTheMatchesInTurnAndEnterWraps()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         Dim p As FindPanel = f.ctl_FileMngr_SearchMain
         f.txtPage.Text = "one two one"
         p.txt_Find.Text = "one"
         p.cmd_Dir_Find.cmd_UserControl.PerformClick()
         ' In "one two one" the first match is at index 0 and is 3 long. F3 moves on to the second
         ' match at index 8, and Enter after that last match wraps back to 0.
         Assert.Equal(0, f.txtPage.SelectionStart)
         Assert.Equal(3, f.txtPage.SelectionLength)
         Assert.True(f.picCancel.Visible AndAlso f.picCancel.Enabled)
         Assert.False(p.lbl_NoMatches.Visible)
         KeyDown(f, Keys.F3)
         Assert.Equal(8, f.txtPage.SelectionStart)
         KeyDown(f, Keys.Enter)
         Assert.Equal(0, f.txtPage.SelectionStart)
      End Using
   End Sub

   <Fact>
   Public Sub FindButtonSkipsEmptyText()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         f.txtPage.Text = "one"
         f.ctl_FileMngr_SearchMain.cmd_Dir_Find.cmd_UserControl.PerformClick()
         ' txt_Find is left empty, so the click selects nothing and picCancel stays hidden.
         Assert.False(f.picCancel.Visible)
         Assert.Equal(0, f.txtPage.SelectionLength)
      End Using
   End Sub

   <Fact>
   Public Sub NoMatchShowsNoResults()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         f.txtPage.Text = "one two"
         f.ctl_FileMngr_SearchMain.txt_Find.Text = "three"
         KeyDown(f, Keys.Enter)
         Assert.True(f.ctl_FileMngr_SearchMain.lbl_NoMatches.Visible)
         Assert.Equal(0, f.txtPage.SelectionLength)
      End Using
   End Sub

   <Fact>
   Public Sub CancelClosesTheSearch()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         f.ctl_FileMngr_SearchMain.txt_Find.Text = "x"
         KeyDown(f, Keys.Enter)
         ' Both buttons are set first, so the Null asserts below show that Cancel clears them.
         f.AcceptButton = New Button()
         f.CancelButton = New Button()
         ' A click on the HighlightButton's inner button is the Cancel button's own Click.
         f.ctl_FileMngr_SearchMain.cmd_Dir_Cancel.cmd_UserControl.PerformClick()
         Assert.True(f.txtAddress.Focused)
         Assert.False(f.picCancel.Visible OrElse f.picCancel.Enabled)
         Assert.Null(f.AcceptButton)
         Assert.Null(f.CancelButton)
      End Using
   End Sub

End Class
