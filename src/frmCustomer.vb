Imports System.Data.SqlClient
Public Class frmCustomer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Billing opens this form with ShowDialog and stores the row itself when Store returns OK.
        If Me.Modal Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
            Exit Sub
        End If
        ' Inside Config's panel the form stores the customer and clears for the next one.
        If TName.Text.Replace(" ", "") = "" Then MsgBox("Invalid Name") : Exit Sub
        Try
            Using Cmd As New SqlCommand("Insert Into Customer(Parent,Name,Tamil,Phone,City,GSTIN,Balance,Date)Values(@Parent,@Name,@Tamil,@Phone,@City,@GSTIN,@Balance,@Date)", General_Class.Con_Open())
                Cmd.Parameters.AddWithValue("@Parent", Parent.Text)
                Cmd.Parameters.AddWithValue("@Name", TName.Text)
                Cmd.Parameters.AddWithValue("@Tamil", TTamil.Text)
                Cmd.Parameters.AddWithValue("@Phone", TPhone.Text)
                Cmd.Parameters.AddWithValue("@City", TCity.Text)
                Cmd.Parameters.AddWithValue("@GSTIN", TGSTIN.Text)
                Cmd.Parameters.AddWithValue("@Balance", CDec(Val(TBalance.Text)))
                ' The opening balance is dated a month back, as Billingform dates it, so that it
                ' falls before this month's bills in the ledger.
                Cmd.Parameters.AddWithValue("@Date", Today.AddMonths(-1))
                Cmd.ExecuteNonQuery()
            End Using
            MsgBox("Stored Successfully")
            TName.Clear() : TTamil.Clear() : TPhone.Clear() : TCity.Clear() : TGSTIN.Clear() : TBalance.Clear()
            TName.Focus()
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox("Stored Failure")
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
