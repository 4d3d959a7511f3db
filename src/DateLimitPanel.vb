''' <summary>
''' Keeps the link-filter panel's checkbox, start-date picker and size box mirrored in three Friend
''' fields. Every change handler copies the controls into those fields, but only once AttachOwner
''' has supplied the main form; before that, changes are not recorded. While the form's
''' InfoBox_is_updating flag reads 1, a change instead writes the saved fields back into the
''' controls, which undoes the edit. The checkbox also enables or disables the date picker, and all
''' errors are swallowed.
''' </summary>
Friend NotInheritable Class DateLimitPanel

    Private caption As String = "Set Link Filter"

    Public Sub New()
        MyBase.New()

        'This call is required by designer
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
    End Sub
    Private fm As ScoopTheWeb.frmMain
    ''' <summary>
    ''' Also takes a first snapshot of the controls, so the saved fields hold their current values
    ''' before any change is made.
    ''' </summary>
    Public Sub AttachOwner(ByVal _fm As ScoopTheWeb.frmMain)
        fm = _fm
        Update_Variables()
    End Sub

    Private Sub ctl__DropShadow1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ctl__DropShadow1.Paint
        Try
            DropShadow.Draw_Crop(e, caption, Me.Width, 12)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chk_MaxDate_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chk_MaxDate.CheckedChanged
        Try

            If fm Is Nothing Then Exit Sub
            ' VolatileRead returns the flag's latest value even if another thread set it.
            If System.Threading.Thread.VolatileRead(fm.InfoBox_is_updating) = 1 Then Update_GUI() : Exit Sub
            If chk_MaxDate.Checked Then
                dt_From.Enabled = True
            Else
                dt_From.Enabled = False
            End If
            Update_Variables()

        Catch
        End Try
    End Sub
    Friend SavedChecked As Boolean
    Friend SavedFromDate As Date
    Friend SavedSize As Integer
    Private Sub Update_Variables()
        Try
            SavedChecked = chk_MaxDate.Checked

            SavedFromDate = dt_From.Value

            SavedSize = CInt(Me.num_size.Value)
        Catch
        End Try
    End Sub
    Private Sub Update_GUI()
        Try

            chk_MaxDate.Checked = SavedChecked

            dt_From.Value = SavedFromDate

            Me.num_size.Value = SavedSize


        Catch
        End Try
    End Sub

    Private Sub num_size_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles num_size.ValueChanged
        Try
            If fm Is Nothing Then Exit Sub
            If System.Threading.Thread.VolatileRead(fm.InfoBox_is_updating) = 1 Then Update_GUI() : Exit Sub

            Update_Variables()


        Catch
        End Try
    End Sub

    Private Sub dt_From_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dt_From.ValueChanged
        Try
            If fm Is Nothing Then Exit Sub
            If System.Threading.Thread.VolatileRead(fm.InfoBox_is_updating) = 1 Then Update_GUI() : Exit Sub

            Update_Variables()

        Catch
        End Try
    End Sub
End Class
