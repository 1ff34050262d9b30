''' <summary>
''' Shows the rows of DataSet1.anbar and lets the user add a row named from vahed_box or delete the
''' current row, refilling the table after each change so the bound view stays current. The KeyDown
''' handler sends F2, F4 and Enter to the same click handlers the buttons use. Enter closes the form
''' with DialogResult OK.
''' </summary>
Public Class vahed_archive

  Private Sub dell_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dell_Button.Click
    If AnbarBindingSource.Current Is Nothing Then Exit Sub
    ' Column 0 of the current row is the key passed to DeleteQuery, and it is read before the
    ' Yes/No prompt.
    Dim num As Integer = AnbarBindingSource.Current(0)
    If MsgBox("آیا مطمئن هستید میخواهید گروه انتخاب شده را حذف نمایید؟", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
      AnbarTableAdapter.DeleteQuery(num)
      AnbarTableAdapter.Fill(DataSet1.anbar)
    End If
  End Sub

  Private Sub vahed_archive_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    Select Case e.KeyCode
      ' KeyPreview is on, so these keys act even while the text box has focus.
      Case Keys.F2
        Button1_Click(sender, e)
      Case Keys.F4
        dell_Button_Click(sender, e)
      Case Keys.Up
        ' BindingSource keeps Position within the row range, so Up on the first row or Down on the
        ' last leaves the selection where it is.
        AnbarBindingSource.Position -= 1
      Case Keys.Enter
        Button2_Click(sender, e)
      Case Keys.Down
        AnbarBindingSource.Position += 1
      Case Keys.Escape
        Me.Close()
    End Select
  End Sub

  Private Sub vahed_archive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      AnbarTableAdapter.Fill(DataSet1.anbar)
      vahed_box.Focus()
    Catch ex As Exception
      MsgBox("کاربر گرامی: بروز خطا" & ex.ToString, MsgBoxStyle.Information, "")
    End Try

  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Try
      If vahed_box.Text = "" Then
        MsgBox("لطفا نام گروه را وارد نمایید")
      Else
        ' The new key is one above the current maximum, so a maximum of 7 gives the new row 8.
        Dim num As Integer = AnbarTableAdapter.max_num()
        AnbarTableAdapter.InsertQuery(num + 1, vahed_box.Text)
        AnbarTableAdapter.Fill(DataSet1.anbar)
        ' The box is cleared only after a successful insert, so a failure keeps the typed name for
        ' another try.
        vahed_box.ResetText()
      End If
    Catch ex As Exception
      MsgBox("کاربر گرامی: بروز خطا" & ex.ToString, MsgBoxStyle.Information, "")
    End Try

  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()
  End Sub
End Class
