Partial Public Class Billingform
    Inherits System.Windows.Forms.Form

    Public WithEvents CGV As VelvoVex.MyDataGridView

    Private Sub ShowNewBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmNewbill
        ' WinForms refuses to add a top-level form to a control's Controls, so TopLevel is cleared
        ' first.
        frm.TopLevel = False
        Try
            frm.Show()
        Catch ex As Exception
        End Try
        frm.Width = Panel1.Width - 3
        frm.Height = Panel1.Height
        Panel1.Controls.Add(frm)
        frm.BringToFront()
    End Sub

    Sub Reload()
        GetData("", 0)
    End Sub

    Private Sub Billingform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception here is shown, and the form opens with whatever steps had already
        ' finished.
        Try
            ' This comes first so that the loads below run after the connection string is set.
            My.Settings.ConString = General_Class.GetConnectionString()
            ' Tag keeps the month-first form and Text the day-first form shown to the user. They
            ' differ for days 1 to 12: 5 March is 03/05 in Tag and 05/03 in Text, so don't swap
            ' them.
            LDate.Tag = Format(Now, "MM/dd/yyyy")
            LDate.Text = Format(Now, "dd/MM/yyyy")

            FDate.Tag = Format(Now, "MM/dd/yyyy")
            FDate.Text = Format(Now, "dd/MM/yyyy")
            TDate.Tag = Format(Now, "MM/dd/yyyy")
            TDate.Text = Format(Now, "dd/MM/yyyy")

            Reload()

            LoadInform()
            LVNo.Tag = ""
            Dim id As String = ""
            If L_V_No.Text = "" Then
                ' An empty L_V_No falls back to "KR" as the voucher prefix, as in TClear and the save.
                id = "KR"
            Else
                id = L_V_No.Text
            End If
            pf = General_Class.SingleString("Select Prefix from Login where id=1")

            ' Builds the next voucher number as id & pf & "-" & n, where n is one more than the
            ' largest numeric suffix among existing vouchers with that prefix. Suffixes are
            ' compared as BigInt, not text, so with id "KR" and pf "A", KRA-7 and KRA-12 give KRA-13.
            ' With no matching rows, ISNULL gives 0 and the first number is KRA-1.
            LVNo.Text = General_Class.SingleString("select '" & id & pf & "-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'" & id & pf & "-',''))),0)+1) from Transaction_Header Where VNo Like '" & id & pf & "-%'")
            TClear(False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Sub Read_Only(ByVal k As Integer)

        For index As Integer = 0 To D_Grid.Columns.Count - 1
            D_Grid.Rows(k).Cells(index).ReadOnly = True
        Next

    End Sub

    Sub Write_Only(ByVal k As Integer)

        For index As Integer = 0 To D_Grid.Columns.Count - 1

            ' Val returns 0 for an empty or non-numeric ToolTipText, so only columns tagged
            ' exactly 1 become editable. This acts on whole columns, not on row k.
            If Val(D_Grid.Columns(index).ToolTipText) = 1 Then
                D_Grid.Columns(index).ReadOnly = False
            End If
        Next

    End Sub

    Sub Calculations(ByVal i As Integer)

        Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns the names of missing fields, space-separated, e.g. "Customer ". An empty string
    ''' means the row passes. Any exception also returns an empty string.
    ''' </summary>
    Function Check(ByVal i As Integer) As String
        Try
            Dim ErrorMessage As String = ""
            ' A Customer cell Tag that is empty or non-numeric gives 0 from Val, which counts as
            ' no customer chosen.
            If Val(D_Grid.Rows(i).Cells(Customer.Name).Tag) = 0 Then
                ' The match ignores case, as the other type checks do.
                If D_Grid.Rows(i).Cells([Type].Name).Value.ToString.ToUpper = "CREDIT" Then
                    ErrorMessage &= "Customer "
                End If
            End If

            Return ErrorMessage
        Catch

            Return ""
        End Try

    End Function

End Class
