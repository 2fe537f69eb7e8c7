Partial Public Class Billingform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bill list grid; each row's Tag holds the Transaction_Header ID, which the Edit and Print
    ''' clicks in D_Grid_CellClick read.
    ''' </summary>
    Public WithEvents D_Grid As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Refills D_Grid with up to 20 bill headers matching Condition, newest ID first. An empty
    ''' Condition means the FDate to TDate range. User 0 also limits rows to the logged-in user's
    ''' bills, while 1, used by the bill-number search, shows any user's bills.
    ''' </summary>
    Public Sub GetData(Optional ByVal Condition As String = "", Optional User As Integer = 0)
        Dim c As String
        Dim Data As DataTable
        Try
            Vis("d")
            D_Grid.Rows.Clear()
            If Condition = "" Then
                c = " (DATE Between '" & FDate.Tag & "' and '" & TDate.Tag & "' )  "
            Else
                c = Condition
            End If
            If User = 0 Then
                If c <> "" Then c += " And "
                ' For user ID 5 this appends " And  Username= 5" to the date range or to the
                ' caller's condition.
                c += " Username= " & Mainform.M_UserID & ""
            End If
            ' The 20 highest IDs are kept; place and customer names come from subqueries by ID.
            Data = General_Class.Get_Datatable("Select Top(20) ID,VNo,Date,IsNull(Note,'') as Note,IsNull(GSTIn,'') as GSTIN,(Select Name From Groupinfo Where ID= V.FromPlace) as FromPlace,(Select Name From Groupinfo Where ID= V.toPlace) as ToPlace,Convert(NVarchar(20),Date,103) as VDate,IsNull(Type,'') as Type,IsNull(Receipt,0) as Receipt,LocalCustomer,LocalMobileNo,(Select Phone from Customer Where V.Customer=ID) as MCustomer,(Select Name from Customer Where V.Customer=ID) as VCustomer,Customer,Amount ,Balance ,IsNull(LCVNo,0) as LCVNo from Transaction_Header V  Where " & c & " Order By id Desc")
            For i As Integer = 0 To Data.Rows.Count - 1
                D_Grid.Rows.Add()
                D_Grid.Rows(i).Cells(VNo.Name).Value = Data.Rows(i)("VNo")
                D_Grid.Rows(i).Cells(NDate.Name).Value = Data.Rows(i)("VDate")
                ' The cell Tag keeps the month-first date, as the date labels' Tags do, while
                ' Value shows the day-first VDate.
                D_Grid.Rows(i).Cells(NDate.Name).Tag = Format(Data.Rows(i)("Date"), "MM/dd/yyyy")
                D_Grid.Rows(i).Cells(Type.Name).Value = Data.Rows(i)("Type")
                D_Grid.Rows(i).Cells(GSTIN.Name).Value = Data.Rows(i)("GSTIN")
                ' CREDIT bills, in any letter case, show the customer record's name and phone and
                ' keep its ID in the Tag that Check reads. Other types show the name and mobile
                ' stored on the bill.
                If D_Grid.Rows(i).Cells(Type.Name).Value.ToString.ToUpper = "CREDIT" Then
                    D_Grid.Rows(i).Cells(Customer.Name).Tag = Data.Rows(i)("Customer")
                    D_Grid.Rows(i).Cells(Customer.Name).Value = Data.Rows(i)("VCustomer")
                    D_Grid.Rows(i).Cells(MobileNo.Name).Value = Data.Rows(i)("MCustomer")
                Else
                    D_Grid.Rows(i).Cells(Customer.Name).Value = Data.Rows(i)("LocalCustomer")
                    D_Grid.Rows(i).Cells(MobileNo.Name).Value = Data.Rows(i)("LocalMobileNo")
                End If
                D_Grid.Rows(i).Cells(DFromPlace.Name).Value = Data.Rows(i)("FromPlace")
                D_Grid.Rows(i).Cells(DToPlace.Name).Value = Data.Rows(i)("ToPlace")
                D_Grid.Rows(i).Tag = Data.Rows(i)("ID")
                D_Grid.Rows(i).Cells(Receipt.Name).Value = Data.Rows(i)("Receipt")
                D_Grid.Rows(i).Cells(Amount.Name).Value = Val(Data.Rows(i)("Amount") & "")
                D_Grid.Rows(i).Cells(Balance.Name).Value = Val(Data.Rows(i)("Balance") & "")
                ' An empty Save ToolTipText is what lets D_Grid_CellClick offer the edit prompt
                ' for this row.
                D_Grid.Rows(i).Cells(Save.Name).Value = "Edit"
                D_Grid.Rows(i).Cells(Print.Name).Value = "Print"
                D_Grid.Rows(i).Cells(Note.Name).Value = Data.Rows(i)("Note")
                D_Grid.Rows(i).Cells(Save.Name).ToolTipText = ""
                D_Grid.Rows(i).Cells(Status.Name).Value = "Show"
                ' A nonzero LCVNo marks a bill already on a load chart: the row is locked and
                ' coloured, and its Status Tag gets a summary line that the Status click shows.
                If Val(Data.Rows(i)("LCVNo")) <> 0 Then
                    D_Grid.Rows(i).ReadOnly = True
                    D_Grid.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
                    D_Grid.Rows(i).Cells(Status.Name).Tag = General_Class.SingleString("Select 'LCNo:'+Convert(NVarchar(20),Vno)+',Date:'+Convert(Nvarchar(20),DAte,3)+',Lorry:'+(Select Name from GroupInfo Where ID=L.Lorry)+',Driver:'+(Select Name from GroupInfo Where L.Driver=ID)+',Route:'+(Select Name from GroupInfo Where L.Place=ID)     from LoadChart L Where id=(Select LCVNo from Transaction_Header where VNo='" & Data.Rows(i)("VNo") & "')")
                End If
                ' Every listed row is then made read-only cell by cell, so changes go through the
                ' Edit button, not the grid.
                Read_Only(i)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each column check sits in its own Try, so a failure in one never stops the others. A header
    ''' click has row index -1, whose lookups throw and are ignored.
    ''' </summary>
    Private Sub D_Grid_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles D_Grid.CellClick
        Dim p As PASSWORDFORM
        Try
            If D_Grid.Columns(e.ColumnIndex).Name = Save.Name Then
                If D_Grid.Rows(e.RowIndex).Cells(Save.Name).ToolTipText = "" Then
                    If MsgBox("Do You Want Edit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        p = New PASSWORDFORM
                        If p.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The bill loads only if the typed password equals the EditPassword
                            ' setting. A wrong password still moves focus to TType and leaves the
                            ' form unchanged.
                            If p.TextBox1.Text = My.Settings.EditPassword Then TGetData(D_Grid.Rows(e.RowIndex).Tag)
                            TType.Focus()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
        Try
            ' Val turns the row's ID Tag into a number that Vis receives as text. Any value but
            ' "d" shows the report, so ID 42 loads report 42.
            If D_Grid.Columns(e.ColumnIndex).Name = Print.Name Then Vis(Val(D_Grid.Rows(e.RowIndex).Tag))
        Catch ex As Exception

        End Try
        Try
            ' Only load-chart rows have a Status Tag; for other rows the message box is empty.
            If D_Grid.Columns(e.ColumnIndex).Name = Status.Name Then MsgBox(D_Grid.Rows(e.RowIndex).Cells(Status.Name).Tag)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Refills the customer filter's autocomplete from customer names; clearing first keeps
    ''' repeated loads from adding duplicates. Only the first column, Name, is added.
    ''' </summary>
    Public Sub LoadInform()
        Dim Data As DataTable
        Try
            LCustomer.AutoCompleteCustomSource.Clear()
            Data = General_Class.Get_Datatable("Select Name,Tamil from Customer")
            For i As Integer = 0 To Data.Rows.Count - 1
                LCustomer.AutoCompleteCustomSource.Add(Data.Rows(i).Item(0))
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads one bill by header ID into the entry fields, then loads its body lines into CGV,
    ''' matched through the voucher number just put in LVNo.
    ''' </summary>
    Public Sub TGetData(id As Integer, Optional Condition As String = "")
        Dim Data As DataTable
        Try
            Data = General_Class.Get_Datatable("Select ID,VNo,isNull(DD,0) as DD,Date,IsNull(Note,'') as Note,IsNull(GSTIN,'') as GSTIN,qty,FromPlace,Gross,Tax,(Select Name from GroupInfo Where ID=V.FromPlace) as VFromPlace ,ToPlace,(Select Name from GroupInfo Where ID=V.TOPlace) as VToPlace,Consignee,Consigner,ArticleValue,LRC,Convert(NVarchar(20),Date,103) as VDate,IsNull(Type,'') as Type,IsNull(Receipt,0) as Receipt,LocalCustomer,LocalMobileNo,(Select Name from Product Where V.Product=ID) as VProduct,Product,IsNull((Select Phone from Customer Where V.Customer=ID),'') as MCustomer,IsNull((Select Name from Customer Where V.Customer=ID),'') as VCustomer,Customer,Amount ,Balance from Transaction_Header V  Where ID='" & id & "' Order By ID")
            For intcount As Integer = 0 To Data.Rows.Count - 1
                LVNo.Text = Data.Rows(intcount)("VNo")
                LDate.Text = Data.Rows(intcount)("VDate")
                LDate.Tag = Format(Data.Rows(intcount)("Date"), "MM/dd/yyyy")
                Try
                    TNotes.Text = Data.Rows(intcount)("Note")
                Catch ex As Exception
                End Try
                TType.Text = Data.Rows(intcount)("Type")
                ' As in GetData, CREDIT bills take their name and phone from the customer record
                ' and keep the customer ID in Tag.
                If TType.Text.ToUpper = "CREDIT" Then
                    TCustomer.Text = Data.Rows(intcount)("VCustomer")
                    TCustomer.Tag = Data.Rows(intcount)("Customer")
                    TMobile.Text = Data.Rows(intcount)("MCustomer")
                Else
                    TCustomer.Text = Data.Rows(intcount)("LocalCustomer") & ""
                    TMobile.Text = Data.Rows(intcount)("LocalMobileNo") & ""
                End If
                TNotes.Text = Data.Rows(intcount)("Note")
                TGSTIN.Text = Data.Rows(intcount)("GSTIN")
                LVNo.Tag = Data.Rows(intcount)("ID")
                ' Place IDs go to Tag and names to Text; a Null ID becomes 0 through Val.
                FromPlace.Tag = Val(Data.Rows(intcount)("fromPlace") & "")
                FromPlace.Text = Data.Rows(intcount)("vfromPlace") & ""
                ConSignee.Text = Data.Rows(intcount)("consignee") & ""
                ToPlace.Tag = Val(Data.Rows(intcount)("toPlace") & "")
                LRC.Text = Val(Data.Rows(intcount)("lrc") & "")
                DD.Text = Val(Data.Rows(intcount)("dd") & "")
                ' The form-level totals are restored from the header and hold until SUMMARY
                ' rebuilds them from the grid.
                tqty = Val(Data.Rows(intcount)("qty") & "")
                TGross = Val(Data.Rows(intcount)("gross") & "")
                TTax = Val(Data.Rows(intcount)("tax") & "")
                ToPlace.Text = Data.Rows(intcount)("vtoplace") & ""
                ArticleValue.Text = Val(Data.Rows(intcount)("articlevalue") & "")
                ' CAmount shows the stored amount, not one recomputed from the lines.
                CAmount.Text = Val(Data.Rows(intcount)("Amount") & "")
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The body load has its own Try, so it runs even if the header load failed, using whatever
        ' LVNo then holds.
        Try
            CGV.Rows.Clear()
            Dim s As DataTable = General_Class.Get_Datatable("Select VNo,Product,STax,ITax,Qty,Rate,Gross,Tax,NetAmount from Transaction_Body Where Vno='" & LVNo.Text & "'")
            For i As Integer = 0 To s.Rows.Count - 1
                CGV.Rows.Add()
                CGV.Rows(i).Cells(ProductName.Name).Value = s.Rows(i)("product")
                CGV.Rows(i).Cells(STax.Name).Value = Val(s.Rows(i)("stax"))
                CGV.Rows(i).Cells(ITax.Name).Value = Val(s.Rows(i)("itax"))
                CGV.Rows(i).Cells(Qty.Name).Value = Val(s.Rows(i)("qty"))
                CGV.Rows(i).Cells(Rate.Name).Value = Val(s.Rows(i)("rate"))
                CGV.Rows(i).Cells(Gross.Name).Value = Val(s.Rows(i)("gross"))
                CGV.Rows(i).Cells(Tax.Name).Value = Val(s.Rows(i)("tax"))
                CGV.Rows(i).Cells(NetAmount.Name).Value = Val(s.Rows(i)("netamount"))
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
