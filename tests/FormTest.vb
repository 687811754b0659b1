'What every test shares: a new database, the main window as the program starts it,
'and answers to the dialogs and message boxes that the main window opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly timers As New List(Of Timer)

    Protected Sub New()
        IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Note_Taking.mdb"))
        frmMain.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timers.ForEach(Sub(timer) timer.Dispose())
        frmMain.Close()
    End Sub

    'Runs each step, in order, on the next modal form (a dialog or a message box) that opens.
    Protected Sub Answer(ParamArray steps() As Action(Of Form))
        AnswerAfter(Nothing, steps)
    End Sub

    Private Sub AnswerAfter(handled As Form, steps() As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                If top Is Nothing OrElse top Is handled Then Return
                timer.Stop()
                'A timer does not tick while its own tick runs: a new one answers what this step opens.
                If steps.Length > 1 Then AnswerAfter(top, steps.Skip(1).ToArray())
                steps(0)(top)
            End Sub
        timers.Add(timer)
        timer.Start()
    End Sub

    'A message box answered with OK; Messages keeps its title.
    Protected Messages As New List(Of String)
    Protected Sub OK(box As Form)
        Messages.Add(box.Text)
        box.DialogResult = DialogResult.OK
    End Sub

    'Raises a control's event as a click of the user does, e.g. "OnClick".
    Protected Shared Sub Raise(control As Control, onEvent As String)
        control.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Protected Sub Register(firstName As String, lastName As String, login As String, password As String)
        Answer(Sub()
                   frmRegister.txtFirstName.Text = firstName
                   frmRegister.txtLastName.Text = lastName
                   frmRegister.txtLogin.Text = login
                   frmRegister.txtPassword.Text = password
                   frmRegister.btnSave.PerformClick()
               End Sub)
        frmMain.NewAccountRegistrationToolStripMenuItem.PerformClick()
    End Sub

    Protected Sub LogIn(login As String, password As String, ParamArray more() As Action(Of Form))
        Answer({CType(Sub()
                          frmLogin.txtLogin.Text = login
                          frmLogin.txtPassword.Text = password
                          frmLogin.btnLogin.PerformClick()
                      End Sub, Action(Of Form))}.Concat(more).ToArray())
        frmMain.LoginToolStripMenuItem.PerformClick()
    End Sub

    Protected Sub Add(service As String, login As String, password As String, website As String, ParamArray more() As Action(Of Form))
        Answer({CType(Sub()
                          frmAdd.txtService.Text = service
                          frmAdd.txtLogin.Text = login
                          frmAdd.txtPassword.Text = password
                          frmAdd.txtWebSite.Text = website
                          frmAdd.btnSave.PerformClick()
                      End Sub, Action(Of Form))}.Concat(more).ToArray())
        frmMain.AddToolStripMenuItem.PerformClick()
    End Sub

    'Selects a record of a list as a click on it does.
    Protected Shared Sub SelectRecord(list As ListView, index As Integer)
        list.Items(index).Selected = True
        list.Items(index).Focused = True
        Raise(list, "OnClick")
    End Sub

    Protected Shared Function Texts(list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(item) String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))).ToArray()
    End Function
End Class
