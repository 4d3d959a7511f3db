<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the main window as the program starts it, and raises events on its controls.</summary>
Friend Module Ui

   Friend Function OpenMain() As ScoopTheWeb.frmMain
      Dim f As New ScoopTheWeb.frmMain()
      f.Show()
      Application.DoEvents()
      Return f
   End Function

   ''' <summary>Calls a control's protected On... method, as a user's action would.</summary>
   Friend Sub Raise(ByVal c As Control, ByVal onMethod As String, ByVal e As EventArgs)
      GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {e})
   End Sub

End Module

Public Class StartTests

   <Fact>
   Public Sub MainWindowOpensWithItsPanelsJoined()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         Assert.True(f.Visible)
         ' AttachOwner snapshots the link filter's controls.
         Assert.Equal(2, f.ctl_DateLimit.SavedSize)
         ' picCancel closes the search through the find panel, which reaches the form.
         f.picCancel.Visible = True
         Raise(f.picCancel, "OnClick", EventArgs.Empty)
         Assert.False(f.picCancel.Visible)
      End Using
   End Sub

End Class
