' Find bar that searches the main form's page text and selects matches. SetMainForm must be called
' first, because FindIt and the click and key handlers all read the stored form. The find button,
' Enter and F3 call FindIt on the main form's ctl_FileMngr_SearchMain control. FindIt shows the
' form's picCancel, and CloseSearchPanel hides it again. The caption is painted through
' DropShadow.DrawLabel.
Partial Friend Class FindPanel
   Inherits System.Windows.Forms.UserControl

   Private m_frmMain As ScoopTheWeb.frmMain

   Private caption As String = "Find For* WorkSearch – Program Files (x86) – Windows Live – Family Safety"

   Public Sub New()
      ' This call is required by the Windows Form Designer.
      InitializeComponent()
   End Sub

   Private Sub ctl__DropShadow1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ctl__DropShadow1.Paint
      Try
         DropShadow.DrawLabel(e, caption, MyBase.Width, 10)
      Catch ex As Exception

      Finally

      End Try
   End Sub

   Public Sub SetMainForm(ByVal frmMain As ScoopTheWeb.frmMain)
      Me.m_frmMain = frmMain
   End Sub

   ''' <summary>
   ''' Finds txt_Find's text in the main form's page from the end of its selection on, wrapping
   ''' to the start once, and selects it; shows lbl_NoMatches when there is none.
   ''' </summary>
   Friend Sub FindIt()
      Dim page As TextBox = m_frmMain.txtPage
      m_frmMain.picCancel.Visible = True
      m_frmMain.picCancel.Enabled = True
      ' The search starts just past the current selection, so repeated finds move forward; with a
      ' 2-character match selected at 4, the next search begins at 6.
      Dim at As Integer = page.Text.IndexOf(txt_Find.Text, page.SelectionStart + page.SelectionLength, StringComparison.Ordinal)
      ' If nothing follows the selection, the search retries once from the start, so it wraps
      ' around.
      If at < 0 Then at = page.Text.IndexOf(txt_Find.Text, StringComparison.Ordinal)
      lbl_NoMatches.Visible = at < 0
      If at >= 0 Then
         page.Select(at, txt_Find.Text.Length)
         page.ScrollToCaret()
      End If
   End Sub

   Friend Sub CloseSearchPanel(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_Dir_Cancel.Click
      Try
         m_frmMain.txtAddress.Focus()
         m_frmMain.picCancel.Visible = False
         m_frmMain.picCancel.Enabled = False
         ' Clearing these means Enter and Escape no longer press any button on the main form.
         m_frmMain.AcceptButton = Nothing
         m_frmMain.CancelButton = Nothing
      Catch ex As Exception

      End Try
   End Sub

   Private Sub cmd_Dir_Find_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_Dir_Find.Click
      Try
         If txt_Find.Text <> String.Empty Then
            m_frmMain.ctl_FileMngr_SearchMain.FindIt()
         End If
      Catch ex As Exception

      End Try
   End Sub

   Private Sub txt_Find_KeyDownSearch(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Find.KeyDown
      Try
         If e.KeyCode = Keys.Enter Then
            m_frmMain.ctl_FileMngr_SearchMain.FindIt()
            e.Handled = True
            ' SuppressKeyPress keeps the Enter key from reaching the text box.
            e.SuppressKeyPress = True
         ElseIf e.KeyCode = Keys.F3 Then
            m_frmMain.ctl_FileMngr_SearchMain.FindIt()
         End If
      Catch ex As Exception

      End Try
   End Sub

   Private Sub txt_Find_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Find.KeyPress
      If e.KeyChar = ChrW(Keys.Enter) Then
         e.Handled = True
      End If
   End Sub

End Class
