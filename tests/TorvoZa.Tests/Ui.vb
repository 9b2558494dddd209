' The tests drive the program's forms one at a time, as a user does.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts on a database file of its own and ends with every window closed and the
' password back at its default.
Public MustInherit Class FormsTest
    Implements IDisposable

    ' Points the program at a new database file holding an entry for each account named.
    Protected Sub NewDatabase(ParamArray accounts As String())
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim data As New Database1DataSet()
        For Each account In accounts
            data.UserPwData.Rows.Add(Nothing, account, "user-" & account, "pw-" & account)
        Next
        Call New UserPwDataTableAdapter().Update(data.UserPwData)
    End Sub

    ' The entries in the database file, as account/username/password.
    Protected Function Stored() As String()
        Dim data As New Database1DataSet()
        Call New UserPwDataTableAdapter().Fill(data.UserPwData)
        Return data.UserPwData.Rows.Cast(Of DataRow).Select(Function(row) String.Join("/", row("Account"), row("Username"), row("Password"))).ToArray()
    End Function

    ' Logs in and returns the database window that opens.
    Protected Function OpenDatabase() As DataBaseForm
        Dim login = TorvoZa.My.MyProject.Forms.Form1
        login.Show()
        login.pwTextbox.Text = TorvoZa.My.MySettings.Default.password
        login.login_button.PerformClick()
        Return Application.OpenForms.OfType(Of DataBaseForm).Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        TorvoZa.My.MySettings.Default.password = "password"
    End Sub
End Class

Module Ui
    ' Runs the action, answering each message box it shows with the next of the buttons named,
    ' and returns the messages the boxes showed.
    Function Answer(action As Action, ParamArray buttons As String()) As List(Of String)
        Dim said As New List(Of String)
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso Not answered.Contains(box) Then
                        answered.Add(box)
                        said.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.Controls.OfType(Of Button).First(Function(b) b.Text = buttons(said.Count - 1)).PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    ' Raises KeyDown on a control, as a key press does.
    Sub Press(control As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {New KeyEventArgs(key)})
    End Sub
End Module
