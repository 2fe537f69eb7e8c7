Imports System.Data.SqlClient
''' <summary>
''' Stores one GroupInfo row of the kind held in Tag: EXPENSES, PLACES, LORRY, DRIVER or ROUTE.
''' </summary>
Public Class frmExpensesHead

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TName.Text.Replace(" ", "") = "" Then MsgBox("Invalid Name") : Exit Sub
        Try
            ' A place keeps the ID of the ROUTE row named in RouteTxt; other kinds leave it Null.
            Using Cmd As New SqlCommand("Insert Into GroupInfo(GroupInfo,Name,Tamil,Description,RouteID)Values(@GroupInfo,@Name,@Tamil,@Description,(Select Max(ID) From GroupInfo Where GroupInfo='ROUTE' And Name=@Route))", General_Class.Con_Open())
                Cmd.Parameters.AddWithValue("@GroupInfo", Me.Tag & "")
                Cmd.Parameters.AddWithValue("@Name", TName.Text)
                Cmd.Parameters.AddWithValue("@Tamil", TTamil.Text)
                Cmd.Parameters.AddWithValue("@Description", DescriptionTxt.Text)
                Cmd.Parameters.AddWithValue("@Route", RouteTxt.Text)
                Cmd.ExecuteNonQuery()
            End Using
            MsgBox("Stored Successfully")
            ' The state of a place stays for the next place.
            TName.Clear() : TTamil.Clear() : RouteTxt.Clear()
            If Me.Tag & "" <> "PLACES" Then DescriptionTxt.Clear()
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
