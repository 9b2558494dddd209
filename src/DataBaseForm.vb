Public Class DataBaseForm
    Private Sub UserPwDataBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserPwDataBindingNavigatorSaveItem.Click

        ' ValidateChildren pushes the focused text box's pending value into its binding (Mono's
        ' Validate does nothing). EndEdit then commits the current row to the DataTable. Without
        ' both, UpdateAll would miss the row still being typed.
        Me.ValidateChildren()
        Me.UserPwDataBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet)
    End Sub
    Private Sub DataBaseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Hide()
        Me.UserPwDataTableAdapter.Fill(Me.Database1DataSet.UserPwData)
        ' Mono sizes a ToolStripTextBox to its text, so the empty Account box would have no width.
        Me.AccountToolStripTextBox.Control.MinimumSize = New Size(100, 0)

    End Sub
    Private Sub PasswordTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PasswordTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Saving before adding means the row just entered is written first. AddNew then starts
            ' a blank row, and its click handler puts focus back on AccountTextBox.
            Me.UserPwDataBindingNavigatorSaveItem.PerformClick()
            Me.BindingNavigatorAddNewItem.PerformClick()
        End If
    End Sub
    Private Sub AccountTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter is swallowed and turned into Tab, so focus follows the tab order to the next
            ' field instead of the key beeping.
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub UsernameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UsernameTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.AccountTextBox.Select()
    End Sub

    Private Sub UserPwDataBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles UserPwDataBindingSource.ListChanged
        ' Under Mono the binding source stays where it was when AddNew adds a row, so the fields
        ' would edit the old entry: move to the new row, as .NET does. When that row is kept, the
        ' second ItemAdded gives Mono's grid a stray row: redraw the grid once the keeping is done.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            If CType(Me.UserPwDataBindingSource(e.NewIndex), DataRowView).IsNew Then
                Me.UserPwDataBindingSource.Position = e.NewIndex
            Else
                Me.BeginInvoke(New MethodInvoker(Sub() Me.UserPwDataBindingSource.ResetBindings(False)))
            End If
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Reuses the navigator's delete, so the row is removed only from the DataTable until Save
        ' is pressed.
        Me.BindingNavigatorDeleteItem.PerformClick()

    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.UserPwDataTableAdapter.FillBy(Me.Database1DataSet.UserPwData)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        changepwForm.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

   
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Exiting the whole application here is needed because Form1 is only hidden. Otherwise the
        ' process would stay alive after this window closes. When Application.Exit is what closes it,
        ' calling it again would start the exit over and over under Mono.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()

    End Sub
   
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UserPwDataDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserPwDataDataGridView.CellContentClick

    End Sub

    Private Sub Account1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Account1ToolStripButton.Click
        Try
            ' ClearBeforeFill is set, so the table is replaced by the filtered rows. Any unsaved
            ' edits are discarded.
            Me.UserPwDataTableAdapter.Account1(Me.Database1DataSet.UserPwData, AccountToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://www.syvirix.example")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AccountToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountToolStripTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Me.Account1ToolStripButton.PerformClick()
        End If
    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's BindingNavigator does not move to a typed position on Enter, as .NET's does.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Me.UserPwDataBindingSource.Position = CInt(Val(Me.BindingNavigatorPositionItem.Text)) - 1
        End If
    End Sub

    Private Sub MoreInfoSyvirixcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreInfoSyvirixcomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.syvirix.example/pwSaver.html")
    End Sub

    Private Sub AboutUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub
End Class
