' Builds and shows the printable bill for one transaction, fills the shared suggestion grid C_Grid
' as the user enters or types in the lookup boxes, and recomputes item-row amounts and the bill
' total. LoadREPORT runs a single SQL text that repeats each item row in three copies and pads
' short bills with header-only rows, then binds the result to the CRT_Bill report in the viewer.
' The Enter and TextChanged handlers share C_Grid: Enter shows exact matches of the box's current
' text, while TextChanged shows prefix or substring matches as the user types. GRIDCAL recomputes
' one row of CGV and then calls SUMMARY, which rebuilds TGross, TTax, tqty and CAmount from all
' rows. The date labels keep a month-first string in Tag, and the add-customer code reads it back
' from LDate.Tag.
Imports System.Data.SqlClient
Partial Public Class Billingform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds item rows for header ID in three copies, with VNo suffixed '.', '..' and nothing, so
    ''' each copy has its own VNo value. It then appends header-only filler blocks so that bills
    ''' with few item lines still produce a fixed number of rows. The result is filled into a
    ''' dataset table named Bill, and that dataset is the data source of the report.
    ''' </summary>
    Public Sub LoadREPORT(ByVal ID As Integer)
        Try
            Dim Query1, Query2 As String
            ' Company details come from the Login row with ID 1 on every row. Style 103 formats
            ' Date as dd/mm/yyyy. PAID holds the bill type unless it is TOPAY, and Type holds only
            ' TOPAY. The consignor is the customer's Tamil name for CREDIT bills and LocalCustomer
            ' otherwise. With STax 18, State reads "9.00%" and SGST is half of B.Tax; IGST is the
            ' whole tax when iTax is nonzero. The GSTIN label says Consignee for TOPAY and
            ' Consignor otherwise.
            Query1 = "Select H.VNo +'.' as VNo,(Select Message from Login Where ID=1) as Message,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,(Select GSTNo from Login Where ID=1) as GSTNo,(Select Phone from Login Where ID=1) as Phone, Convert(NVarchar(20),H.Date,103) as Date,(Case When H.Type<>'TOPAY' THEN H.TYPE ELSE '' END ) AS PAID,(Case When H.Type='TOPAY' THEN H.TYPE ELSE '' END ) AS Type,(Select Tamil From Groupinfo Where ID= H.FromPlace) as FromPlace,(Select Tamil From Groupinfo Where ID= H.toPlace) as Toplace,(Case When Type='CREDIT' THEN (Select Tamil from Customer Where H.Customer=ID)  ELSE LocalCustomer End ) as Consignor,H.Consignee,Case When Stax<> 0 then B.Tax/2 Else 0 end SGST,Case When itax<> 0 then b.Tax else 0 end IGST,Case When b.Stax<> 0 then Convert(NVarchar(20),Convert(Decimal(15,2),B.STax/2))+'%' End as State,Case When itax<> 0 then Convert(NVarchar(20),Convert(Decimal(15,2),B.iTax))+'%'  end IState,H.LRC,H.DD,H.ArticleValue,H.Amount,B.Qty,B.Product as ProductName,B.Gross ,case when H.Type='TOPAY' Then 'Consignee GSTNo:' else 'Consignor GSTNo:' end + H.GSTIN as CSGSTNo from Transaction_Body B Left Join Transaction_Header H on H.VNo=B.VNo Where H.ID='" & ID & "' "

            ' In a Union All the column names come from the first select, so the different aliases
            ' in this part and the next do not rename any report fields.
            Query1 = Query1 & " Union all Select H.VNo+'..',(Select Message from Login Where ID=1) as Message,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,(Select GSTNo from Login Where ID=1) as GSTNo,(Select Phone from Login Where ID=1) as Phone, Convert(NVarchar(20),H.Date,103) as Date,(Case When H.Type<>'TOPAY' THEN H.TYPE ELSE '' END ) AS PAID,(Case When H.Type='TOPAY' THEN H.TYPE ELSE '' END ) AS Type,(Select Tamil From Groupinfo Where ID= H.FromPlace) as FromPlace,(Select Tamil From Groupinfo Where ID= H.toPlace) as Toplace,(Case When Type='CREDIT' THEN (Select Tamil from Customer Where H.Customer=ID)  ELSE LocalCustomer End ),H.Consignee,Case When Stax<> 0 then B.Tax/2 Else 0 end SGST,Case When itax<> 0 then b.Tax else 0 end IGST,Case When b.Stax<> 0 then Convert(NVarchar(20),Convert(Decimal(15,2),B.STax/2))+'%' Else Null end SGSType,Case When itax<> 0 then Convert(NVarchar(20),Convert(Decimal(15,2),B.iTax))+'%' else Null end IGSType,H.LRC,H.DD,H.ArticleValue,H.Amount,B.Qty,B.Product,B.Gross,case when H.Type='TOPAY' Then 'Consignee GSTNo:' else 'Consignor GSTNo:' end +H.GSTIN as CSGSTNo  from Transaction_Body B Left Join Transaction_Header H on H.VNo=B.VNo  Where H.ID='" & ID & "' "
            Query1 = Query1 & " Union all Select H.VNo,(Select Message from Login Where ID=1) as Message,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,(Select GSTNo from Login Where ID=1) as GSTNo,(Select Phone from Login Where ID=1) as Phone, Convert(NVarchar(20),H.Date,103) as Date,(Case When H.Type<>'TOPAY' THEN H.TYPE ELSE '' END ) AS PAID,(Case When H.Type='TOPAY' THEN H.TYPE ELSE '' END ) AS Type,(Select Tamil From Groupinfo Where ID= H.FromPlace) as FromPlace,(Select Tamil From Groupinfo Where ID= H.toPlace) as Toplace,(Case When Type='CREDIT' THEN (Select Tamil from Customer Where H.Customer=ID)  ELSE LocalCustomer End ),H.Consignee,Case When Stax<> 0 then B.Tax/2 Else 0 end SGST,Case When itax<> 0 then b.Tax else 0 end IGST,Case When b.Stax<> 0 then Convert(NVarchar(20),Convert(Decimal(15,2),B.STax/2))+'%' Else Null end SGSType,Case When itax<> 0 then Convert(NVarchar(20),Convert(Decimal(15,2),B.iTax))+'%' else Null end IGSType,H.LRC,H.DD,H.ArticleValue,H.Amount,B.Qty,B.Product,B.Gross,case when H.Type='TOPAY' Then 'Consignee GSTNo:' else 'Consignor GSTNo:' end +H.GSTIN as CSGSTNo  from Transaction_Body B Left Join Transaction_Header H on H.VNo=B.VNo  Where H.ID='" & ID & "' "


            ' A filler row per copy: it carries the header fields, leaves the item and tax columns
            ' null, and shows the GSTIN without the Consignor/Consignee label.
            Query2 = "Select H.VNo +'.',(Select Message from Login Where ID=1) as Message,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,(Select GSTNo from Login Where ID=1) as GSTNo,(Select Phone from Login Where ID=1) as Phone, Convert(NVarchar(20),H.Date,103) as Date,(Case When H.Type<>'TOPAY' THEN H.TYPE ELSE '' END ) AS PAID,(Case When H.Type='TOPAY' THEN H.TYPE ELSE '' END ) AS Type,(Select Tamil From Groupinfo Where ID= H.FromPlace) as FromPlace,(Select Tamil From Groupinfo Where ID= H.toPlace) as Toplace,(Case When Type='CREDIT' THEN (Select Tamil from Customer Where H.Customer=ID)  ELSE LocalCustomer End ),H.Consignee,Null as  SGST,Null as  IGST,Null as SGType,Null as IGType,H.LRC,H.DD,H.ArticleValue,H.Amount,Null as Qty,Null as Product,Null as Gross,H.GSTIN as CSGSTNo  from Transaction_Header H Where H.ID='" & ID & "' "

            Query2 = Query2 & " Union all Select H.VNo+'..',(Select Message from Login Where ID=1) as Message,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,(Select GSTNo from Login Where ID=1) as GSTNo,(Select Phone from Login Where ID=1) as Phone, Convert(NVarchar(20),H.Date,103) as Date,(Case When H.Type<>'TOPAY' THEN H.TYPE ELSE '' END ) AS PAID,(Case When H.Type='TOPAY' THEN H.TYPE ELSE '' END ) AS Type,(Select Tamil From Groupinfo Where ID= H.FromPlace) as FromPlace,(Select Tamil From Groupinfo Where ID= H.toPlace) as Toplace,(Case When Type='CREDIT' THEN (Select Tamil from Customer Where H.Customer=ID)  ELSE LocalCustomer End ),H.Consignee,Null as  SGST,Null as  IGST,Null as SGType,Null as IGType,H.LRC,H.DD,H.ArticleValue,H.Amount,Null as Qty,Null as Product,Null as Gross,H.GSTIN as CSGSTNo   from Transaction_Header H Where H.ID='" & ID & "' "
            Query2 = Query2 & " Union all Select H.VNo+'  ',(Select Message from Login Where ID=1) as Message,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,(Select GSTNo from Login Where ID=1) as GSTNo,(Select Phone from Login Where ID=1) as Phone, Convert(NVarchar(20),H.Date,103) as Date,(Case When H.Type<>'TOPAY' THEN H.TYPE ELSE '' END ) AS PAID,(Case When H.Type='TOPAY' THEN H.TYPE ELSE '' END ) AS Type,(Select Tamil From Groupinfo Where ID= H.FromPlace) as FromPlace,(Select Tamil From Groupinfo Where ID= H.toPlace) as Toplace,(Case When Type='CREDIT' THEN (Select Tamil from Customer Where H.Customer=ID)  ELSE LocalCustomer End ),H.Consignee,Null as  SGST,Null as   IGST,Null as SGType,Null as IGType,H.LRC,H.DD,H.ArticleValue,H.Amount,Null as Qty,Null as Product,Null as Gross,H.GSTIN as CSGSTNo   from Transaction_Header H Where H.ID='" & ID & "' "

            ' Counts the item lines of the voucher that this header ID points to.
            Dim VBody As Integer = SingleInteger("Select Count(*) from Transaction_Body Where VNo=(Select VNo from Transaction_Header Where ID='" & ID & "' )")
            Dim Temp As String = ""
            ' With one item line, VBody is 1 and the loop runs twice, so two filler blocks of
            ' three rows are appended. With three or more lines, 3 - VBody is below 1 and nothing
            ' is appended.
            For I As Integer = 1 To 3 - VBody
                Temp = Temp & " Union All " & Query2
            Next
            Dim Query As String = Query1 & Temp
            Da = New SqlDataAdapter(Query, Con_Open())
            DT = New DataTable
            Da.Fill(DT)
            Dim DsReport As DataSet = New DataSet
            Dim AReport As New CRT_Bill
            Da.Fill(DsReport, "Bill")
            AReport.SetDataSource(DsReport)
            Me.CrystalReportViewer1.ReportSource = AReport
            Me.CrystalReportViewer1.Zoom(1)

        Catch ex As Exception
            ' Any failure while building or filling the report closes the connection and leaves
            ' the viewer unchanged, and the error is shown.
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a customer after the dialog returns OK. A name of only spaces is rejected. An existing
    ''' customer with exactly the same name makes the code skip the insert silently, with no
    ''' message.
    ''' </summary>
    Private Sub AddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim FrmC As New frmCustomer
            FrmC.Parent.Text = "Customers"
            If FrmC.ShowDialog = Windows.Forms.DialogResult.OK Then
                If FrmC.TName.Text.Replace(" ", "") = "" Then MsgBox("Invalid Name") : Exit Sub
                ' A result of 0 is taken to mean that no customer has this name.
                Dim BID As Integer = SingleInteger("Select ID from Customer Where Name='" & FrmC.TName.Text.Replace("'", "''") & "'")
                If BID = 0 Then
                    ' Val turns a non-numeric balance into 0. The stored Date is LDate's
                    ' month-first Tag moved back one month. AddMonths clamps the day, so a 31st
                    ' becomes the last day of a shorter previous month. Quotes in the text fields
                    ' are doubled before they go into the SQL.
                    If Cmd_Execute("Insert Into Customer(Parent,Name,Phone,City,Balance,Date)Values('Customers','" & FrmC.TName.Text.Replace("'", "''") & "','" & FrmC.TPhone.Text.Replace("'", "''") & "','" & FrmC.TCity.Text.Replace("'", "''") & "','" & Val(FrmC.TBalance.Text) & "','" & Format(Date.ParseExact(LDate.Tag, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture).AddMonths(-1), "MM/dd/yyyy") & "')") Then MsgBox("Stored Successfully") Else MsgBox("Stored Failure")

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the three date labels. The sender's Tag must already hold an MM/dd/yyyy string, or
    ''' ParseExact throws, and there is no Try here. Tag and Text are reached late-bound through the
    ''' Object sender.
    ''' </summary>
    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDate.Click, FDate.Click, TDate.Click
        Dim Obj As DATESEARCH = New DATESEARCH
        Obj.MCalender.SetDate(Date.ParseExact(sender.Tag, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture))

        If Obj.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Tag keeps the MM/dd/yyyy form used in SQL text and read back month-first on the next
            ' open. Text shows dd/MM/yyyy for the user.
            sender.Tag = Format(Obj.MCalender.SelectionStart.Date, "MM/dd/yyyy")
            sender.Text = Format(Obj.MCalender.SelectionStart.Date, "dd/MM/yyyy")
        End If
    End Sub
    ''' <summary>
    ''' Renames an expense head. The search dialog lists up to 50 names under Expenses that start
    ''' with the typed text, which the dialog substitutes for #values#.
    ''' </summary>
    Private Sub EditExpenseHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FS As New frmSEARCH
        FS.Query = " Select Top(50) ID,Name From Customer where Name Like '#values#%' And Parent='Expenses'  "
        If FS.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FrmC As New frmCustomer
            FrmC.TName.Text = FS.SelectedName
            FrmC.TName.Tag = FS.SelectedID
            FrmC.Parent.Text = "Expenses"

            ' Only the name can be edited here, so the phone, city and balance fields and their
            ' labels are hidden.
            FrmC.TPhone.Visible = False
            FrmC.LPhone.Visible = False
            FrmC.TCity.Visible = False
            FrmC.LCity.Visible = False
            FrmC.TBalance.Visible = False
            FrmC.LBalance.Visible = False
            If FrmC.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The update matches on the ID picked in the search. Nothing is shown on success
                ' or failure.
                If Cmd_Execute("Update Customer Set Name='" & FrmC.TName.Text.Replace("'", "''") & "' Where ID='" & Replace(FS.SelectedID, "'", "''") & "'") Then

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as adding a customer: a name of only spaces is rejected, an exact
    ''' existing name skips the insert silently, and a non-numeric rate is stored as 0.
    ''' </summary>
    Private Sub AddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim FrmP As New frmProduct
            FrmP.Parent.Text = "Product"
            If FrmP.ShowDialog = Windows.Forms.DialogResult.OK Then
                If FrmP.TName.Text.Replace(" ", "") = "" Then MsgBox("Invalid Name") : Exit Sub
                Dim BID As Integer = SingleInteger("Select ID from Product Where Name='" & FrmP.TName.Text.Replace("'", "''") & "'")
                If BID = 0 Then
                    If Cmd_Execute("Insert Into Product(Name,Amount)Values('" & FrmP.TName.Text.Replace("'", "''") & "','" & Val(FrmP.TRate.Text) & "')") Then MsgBox("Stored Successfully") Else MsgBox("Stored Failure")

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' On entering a lookup box, the grid is cleared and then filled with exact matches of the
    ''' box's text, so an already-filled box points the grid at its own row.
    ''' </summary>
    Private Sub LookupBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TType.Enter, ConSignee.Enter, ToPlace.Enter, FromPlace.Enter, TCustomer.Enter

        Dim N As String = CType(sender, TextBox).Name
        Dim T As String = CType(sender, TextBox).Text
        C_Grid.DataSource = Nothing
        ' When MainForm has a preset from-place and no bill number is loaded, focus tabs past
        ' FromPlace. The exact-match query below still runs for this box.
        If N = FromPlace.Name And Val(MainForm.MFromPlace) <> 0 Then
            If M_BNo.Text = "" Then
                SendKeys.Send("{TAB}")

            End If
        End If
        If N = FromPlace.Name Or N = ToPlace.Name Then
            C_Grid.DataSource = Get_Datatable("Select Top(20) ID,Name from GroupInfo  Where  GroupInfo='PLACES' AND Name='" & T.Replace("'", "''") & "'")
            C_Grid.Columns("ID").Visible = False
            Try
                ' Column 0 is the hidden ID, so the current cell is set to the Name column. When
                ' there are no matching rows, Rows(0) throws and the empty Catch leaves the grid
                ' without a current cell.
                C_Grid.CurrentCell = C_Grid.Rows(0).Cells(1)
            Catch ex As Exception

            End Try

        ElseIf N = TCustomer.Name Then
            ' Customers are looked up only for CREDIT bills. For other types the grid stays empty
            ' after the clear above.
            If TType.Text = "CREDIT" Then
                C_Grid.DataSource = Get_Datatable("Select Top(20)  ID,Name,City from Customer  Where Name='" & T.Replace("'", "''") & "'")
                C_Grid.Columns("ID").Visible = False

                Try
                    C_Grid.CurrentCell = C_Grid.Rows(0).Cells(1)
                Catch ex As Exception

                End Try
            End If
        ElseIf N = TType.Name Then
            ' The bill types are the fixed list PAID, CREDIT and TOPAY, built as a derived table
            ' with ID 0, so no database table is read.
            C_Grid.DataSource = Get_Datatable("Select 0 as ID,Data  from (select 'PAID' as Data Union All select 'CREDIT' as Data  Union All select 'TOPAY' as Data)T   Where Data='" & T.Replace("'", "''") & "'")
            C_Grid.Columns("ID").Visible = False
            Try
                C_Grid.CurrentCell = C_Grid.Rows(0).Cells(1)
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub ConSignee_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Refreshes the suggestion grid while the user types. Places and credit customers match by
    ''' prefix; Tamil names and consignees match anywhere in the text.
    ''' </summary>
    Private Sub LookupBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TType.TextChanged, ConSignee.TextChanged, ToPlace.TextChanged, FromPlace.TextChanged, TCustomer.TextChanged

        Dim N As String = CType(sender, TextBox).Name
        Dim T As String = CType(sender, TextBox).Text
        ' Typing into a preset FromPlace on a new bill (no bill number) leaves the grid unchanged.
        If Val(MainForm.MFromPlace) <> 0 And N = FromPlace.Name Then
            If M_BNo.Text = "" Then
                Exit Sub
            End If
        End If
        If N = FromPlace.Name Or N = ToPlace.Name Then
            C_Grid.DataSource = Get_Datatable("Select Top(20) ID,Name from GroupInfo  Where Name Like '" & T.Replace("'", "''") & "%' And GroupInfo='PLACES'")
            C_Grid.Columns("ID").Visible = False
        ElseIf N = TCustomer.Name Then
            ' A typed name drops the customer picked before.
            TCustomer.Tag = 0
            If TType.Text = "CREDIT" Then
                ' Credit customers are matched by Name prefix and keep their real ID, so a chosen
                ' row can link to a customer record.
                C_Grid.DataSource = Get_Datatable("select Top(20) ID,Name,City from Customer Where Name Like '" & TCustomer.Text.Replace("'", "''") & "%'")
                C_Grid.Columns("ID").Visible = False

            Else
                ' Other bill types search the Tamil column for a substring. The N prefix keeps the
                ' typed text as Unicode. ID is forced to 0, so a choice from this list links no
                ' customer record.
                C_Grid.DataSource = Get_Datatable("select Top(20) 0 as ID,Tamil from Customer Where Tamil Like N'%" & TCustomer.Text.Replace("'", "''") & "%'")
                C_Grid.Columns("ID").Visible = False

            End If

        ElseIf N = TType.Name Then
            Try
                C_Grid.DataSource = Get_Datatable("Select 0 as ID,Data  from (select 'PAID' as Data Union All select 'CREDIT' as Data  Union All select 'TOPAY' as Data)T Where Data Like '" & TType.Text.Replace("'", "''") & "%'")
                C_Grid.Columns("ID").Visible = False
            Catch ex As Exception

            End Try

        ElseIf N = ConSignee.Name Then
            ' Spaces and dots are removed on both sides before comparing. Typing "A B." becomes
            ' "AB", which matches a stored "A.B Traders" read as "ABTraders".
            C_Grid.DataSource = Get_Datatable("Select top(10) 0 as ID,Name  from Search_Table Where Replace(Replace(Name,' ',''),'.','') Like N'%" & ConSignee.Text.Replace(" ", "").Replace(".", "").Replace("'", "''") & "%'")
            C_Grid.Columns("ID").Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control in the same way as Tab.
    ''' </summary>
    Private Sub Textbox_Keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Row I: Gross = Qty × Rate, Tax = Gross × (STax + ITax) / 100, and Net = Gross + Tax. With
    ''' Qty 2, Rate 50 and STax 18: Gross 100, Tax 18, Net 118. Val reads empty cells as 0, and any
    ''' error, such as a bad row index, is swallowed before the totals are refreshed.
    ''' </summary>
    Sub GRIDCAL(ByVal I As Integer)
        Try
            Dim CGross As Decimal = Val(CGV.Rows(I).Cells(Qty.Name).Value) * Val(Me.CGV.Rows(I).Cells(Me.Rate.Name).Value)
            Dim CTax As Decimal = CGross * 0.01 * (Val(CGV.Rows(I).Cells(Me.STax.Name).Value) + Val(CGV.Rows(I).Cells(Me.ITax.Name).Value))
            CGV.Rows(I).Cells(Me.Gross.Name).Value = CGross
            CGV.Rows(I).Cells(Me.Tax.Name).Value = CTax
            CGV.Rows(I).Cells(Me.NetAmount.Name).Value = CGross + CTax
            SUMMARY()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sums net, gross, tax and quantity over every row except the last, which stays out of the
    ''' totals. The last row is the grid's new-entry row when adding rows is on. Cells are added
    ''' without Val, so empty cells count as 0, but text that is not a number throws to the caller.
    ''' </summary>
    Sub SUMMARY()

        Dim NAmount As Decimal = 0
        TGross = 0
        TTax = 0
        tqty = 0
        For I As Integer = 0 To CGV.Rows.Count - 2
            NAmount += CGV.Rows(I).Cells(Me.NetAmount.Name).Value
            TGross += CGV.Rows(I).Cells(Me.Gross.Name).Value
            TTax += CGV.Rows(I).Cells(Me.Tax.Name).Value
            tqty += CGV.Rows(I).Cells(Me.Qty.Name).Value
        Next

        ' The bill total is net plus LRC plus DD. A net of 118 with LRC 10 and DD 5 gives 133.
        ' Non-numeric LRC or DD text counts as 0.
        CAmount.Text = (NAmount) + Val(LRC.Text) + Val(DD.Text)
    End Sub
    ''' <summary>
    ''' Any edit to DD or LRC recomputes the total. Errors from non-numeric grid cells are swallowed
    ''' here, which leaves the previous total shown.
    ''' </summary>
    Private Sub Txt_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD.TextChanged, LRC.TextChanged
        Try
            SUMMARY()
        Catch ex As Exception
        End Try

    End Sub
End Class
