' A dispatch screen that groups unassigned consignments into load charts, each naming a place,
' lorry and driver. Picking a route fills D_Grid with consignments bound for that route that have
' no load chart. Ticking Status rows and confirming creates a LoadChart row and links each ticked
' consignment to it through Transaction_Header.LCVNo. CGV lists the load charts of the date held
' in FDate.Tag, and each row can be printed through the Crystal report viewer or deleted. Vis
' switches the shared screen area between the grid and the report, and LPlace, LDriver and LLorry
' keep the chosen IDs in their Tag properties.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class LoadChart
    Private LVehicle As New ArrayList
    Private LExpenses As New ArrayList
    Private DCList As New SortedList

    ''' <summary>
    ''' Hosts a new frmNewbill inside Panel1 instead of in its own window. TopLevel must be False
    ''' before the form can be added to a control collection, and any error from Show is ignored.
    ''' </summary>
    Private Sub ShowNewBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim F As New frmNewbill
        F.TopLevel = False
        Try
            F.Show()
        Catch ex As Exception
        End Try
        F.Width = Me.Panel1.Width - 3
        F.Height = Me.Panel1.Height
        Me.Panel1.Controls.Add(F)
        F.BringToFront()
    End Sub
    ''' <summary>
    ''' Sets the date label to today and then runs the same reload as the refresh button.
    ''' </summary>
    Private Sub LoadChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' FDate.Tag holds the date as MM/dd/yyyy for SQL filters and for FDate_Click's
            ' ParseExact, while FDate.Text shows dd/MM/yyyy to the user.
            FDate.Tag = Format(Now, "MM/dd/yyyy")
            FDate.Text = Format(Now, "dd/MM/yyyy")
            Call BTNRefresh_Click(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Sub Read_Only(ByVal k As Integer)
        Dim I As Integer
        ' The loop stops one short of the last column, so the last column (Status) stays
        ' editable and can be ticked.
        For I = 0 To Me.D_Grid.Columns.Count - 2
            Me.D_Grid.Rows(k).Cells(I).ReadOnly = True
        Next
    End Sub
    ''' <summary>
    ''' Unlike Read_Only, this works on whole columns. It unlocks only those whose ToolTipText
    ''' evaluates to 1 through Val, and it never locks a column.
    ''' </summary>
    Sub Write_Only(ByVal k As Integer)
        Dim I As Integer
        For I = 0 To Me.D_Grid.Columns.Count - 1
            If Val(Me.D_Grid.Columns(I).ToolTipText) = 1 Then Me.D_Grid.Columns(I).ReadOnly = False
        Next
    End Sub

    ''' <summary>
    ''' Fills D_Grid with Transaction_Header rows matching Condition, which is pasted directly after
    ''' Where, so callers must pass a complete SQL predicate.
    ''' </summary>
    Sub GetData(Optional ByVal Condition As String = "")
        Try
            ' Clearing first keeps grid row index LK equal to the DataTable row index as rows are
            ' appended.
            Me.D_Grid.Rows.Clear()
            Dim Consignments As DataTable
            ' The SQL places Gross in exactly one of Paid, credit or TOPAY according to Type and
            ' puts 0 in the other two. For example, a PAID row with Gross 500 gives Paid 500,
            ' credit 0 and TOPAY 0.
            Consignments = General_Class.Get_Datatable("Select ID,VNo,iSnULL(dd,0) AS dd,Date,IsNull(Note,'') as Note,Convert(NVarchar(20),Date,103) as VDate,IsNull(Type,'') as Type,IsNull(Receipt,0) as Receipt,LocalCustomer,LocalMobileNo,(Select Phone from Customer Where V.Customer=ID) as MCustomer,(Select Name from Customer Where V.Customer=ID) as VCustomer,(Select Name from GroupInfo Where ID=V.FromPlace) as FromPlace,(Select Name from GroupInfo Where ID=V.ToPlace) as ToPlace,Case when Type='PAID' THEN Gross else 0 end as Paid,Case when Type='CREDIT' THEN Gross else 0 end as credit,Case when Type='TOPAY' THEN Gross else 0 end as TOPAY,Gross,Tax,Customer,Amount ,Balance ,LRC from Transaction_Header V  Where " & Condition & " Order By Date,id")
            Dim LK As Integer
            For LK = 0 To Consignments.Rows.Count - 1
                Me.D_Grid.Rows.Add()
                Me.D_Grid.Rows(LK).Cells(VNo.Name).Value = Consignments.Rows(LK).Item("VNo")
                Me.D_Grid.Rows(LK).Cells(NDate.Name).Value = Consignments.Rows(LK).Item("VDate")
                ' The cell Tag keeps the date as MM/dd/yyyy next to the dd/MM/yyyy text on
                ' display.
                Me.D_Grid.Rows(LK).Cells(NDate.Name).Tag = Format(Consignments.Rows(LK).Item("Date"), "MM/dd/yyyy")
                Me.D_Grid.Rows(LK).Cells([Type].Name).Value = Consignments.Rows(LK).Item("Type")
                ' CREDIT consignments show the registered customer's name and phone looked up by
                ' Customer ID, and that ID is kept in the cell Tag. Other types show the free-text
                ' local customer fields and leave the Tag unset.
                If Me.D_Grid.Rows(LK).Cells([Type].Name).Value.ToString.ToUpper = "CREDIT" Then
                    Me.D_Grid.Rows(LK).Cells(Customer.Name).Tag = Consignments.Rows(LK).Item("Customer")
                    Me.D_Grid.Rows(LK).Cells(Customer.Name).Value = Consignments.Rows(LK).Item("VCustomer")
                    Me.D_Grid.Rows(LK).Cells(MobileNo.Name).Value = Consignments.Rows(LK).Item("MCustomer")
                Else
                    Me.D_Grid.Rows(LK).Cells(Customer.Name).Value = Consignments.Rows(LK).Item("LocalCustomer")
                    Me.D_Grid.Rows(LK).Cells(MobileNo.Name).Value = Consignments.Rows(LK).Item("LocalMobileNo")
                End If
                ' The row Tag holds the Transaction_Header ID that Label1_Click uses to link
                ' ticked rows to a new load chart.
                Me.D_Grid.Rows(LK).Tag = Consignments.Rows(LK).Item("ID")
                Me.D_Grid.Rows(LK).Cells(Receipt.Name).Value = Consignments.Rows(LK).Item("Receipt")
                Me.D_Grid.Rows(LK).Cells([From].Name).Value = Consignments.Rows(LK).Item("fromplace")
                Me.D_Grid.Rows(LK).Cells(ToPlace.Name).Value = Consignments.Rows(LK).Item("toplace")
                Me.D_Grid.Rows(LK).Cells(Amount.Name).Value = Val(Consignments.Rows(LK).Item("Amount"))
                Me.D_Grid.Rows(LK).Cells(Paid.Name).Value = Val(Consignments.Rows(LK).Item("Paid"))
                Me.D_Grid.Rows(LK).Cells(Credit.Name).Value = Val(Consignments.Rows(LK).Item("Credit"))
                Me.D_Grid.Rows(LK).Cells(ToPay.Name).Value = Val(Consignments.Rows(LK).Item("ToPay"))

                Me.D_Grid.Rows(LK).Cells(Gross.Name).Value = Val(Consignments.Rows(LK).Item("Gross"))
                Me.D_Grid.Rows(LK).Cells(LRC.Name).Value = Val(Consignments.Rows(LK).Item("LRC"))
                Me.D_Grid.Rows(LK).Cells(DD.Name).Value = Val(Consignments.Rows(LK).Item("DD"))
                Me.D_Grid.Rows(LK).Cells(Tax.Name).Value = Val(Consignments.Rows(LK).Item("Tax"))
                Me.D_Grid.Rows(LK).Cells(Balance.Name).Value = Val(Consignments.Rows(LK).Item("Balance"))
                ' Status starts unticked. Label1_Click only links rows whose Status value is 1.
                Me.D_Grid.Rows(LK).Cells(Status.Name).Value = 0
                Me.D_Grid.Rows(LK).Cells(Note.Name).Value = Consignments.Rows(LK).Item("Note")
                Me.D_Grid.Rows(LK).Cells(Status.Name).ToolTipText = ""
                Call Read_Only(LK)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Creates a load chart from the ticked rows. The checks run in the order place, driver, lorry,
    ''' and a Tag of 0 means nothing has been picked, which is the state LoadData leaves behind.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Call Vis("d")
        If Val(LPlace.Tag) = 0 Then
            MsgBox("Place Must..")
        ElseIf Val(LDriver.Tag) = 0 Then
            MsgBox("Driver Must..")
        ElseIf Val(LLorry.Tag) = 0 Then
            MsgBox("Lorry Must..")
        ElseIf MsgBox("Confirm To Load" & vbCrLf & "Place:" & LPlace.Text & vbCrLf & "Lorry:" & LLorry.Text & vbCrLf & "Driver:" & LDriver.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim VNo, CVNo As Integer
            ' The next chart number is the current maximum plus one, and a result of 0 is treated
            ' as 1.
            VNo = General_Class.SingleInteger("select Max(VNo)+1 from LoadChart ")
            If VNo = 0 Then VNo = 1
            Dim ST As Boolean = General_Class.Cmd_Execute("Insert Into LoadChart(VNo,Lorry,Driver,Place,Date)Values(" & VNo & ",'" & Val(LLorry.Tag) & "','" & Val(LDriver.Tag) & "','" & Val(LPlace.Tag) & "','" & Format(Date.Today, "MM/dd/yyyy") & "')")
            ' Reads back the ID of the row just inserted by its VNo. That ID, not VNo, is what
            ' Transaction_Header.LCVNo stores.
            CVNo = General_Class.SingleInteger("Select Id from Loadchart where vno='" & VNo & "'")
            Dim LK As Integer
            For LK = 0 To Me.D_Grid.Rows.Count - 1
                ' Linking happens only when the insert reported success (ST).
                If ST And Val(Me.D_Grid.Rows(LK).Cells(Status.Name).Value) = 1 Then
                    Call General_Class.Cmd_Execute("Update Transaction_Header Set LCVNo='" & CVNo & "' Where ID='" & Val(Me.D_Grid.Rows(LK).Tag) & "'")
                End If
            Next
            ' If no consignment ended up linked, for example because nothing was ticked, the empty
            ' LoadChart row is deleted again.
            If General_Class.SingleInteger("Select Count(*) from Transaction_Header Where LCVNo='" & CVNo & "'") = 0 Then Call General_Class.Cmd_Execute("Delete From LoadChart Where ID='" & CVNo & "'")
            If ST = True Then BTNRefresh_Click(sender, e)
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Try
            ' Val turns non-numeric input into 0.
            M_BNo.Text = Val(InputBox("Enter BillNo"))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picks the route that becomes the load chart's place and reloads D_Grid with unassigned
    ''' consignments bound for any place on that route.
    ''' </summary>
    Private Sub LPlace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LPlace.Click, Label6.Click
        Call Vis("d")
        Dim D As New frmSEARCH
        ' Only routes that have at least one place used as the ToPlace of a consignment with no
        ' load chart are offered.
        D.Query = " Select Top(50) ID,Name From GroupInfo where GroupInfo='ROUTE' and Name Like '#values#%' And ID In (Select RouteID From GroupInfo Where ID In (Select ToPlace from Transaction_Header Where IsNull(LCVNo,0)=0) And GroupInfo='PLACES' )  "
        If D.ShowDialog = Windows.Forms.DialogResult.OK Then
            LPlace.Text = D.SelectedName
            LPlace.Tag = D.SelectedID
            ' Condition maps the route ID to its member places through GroupInfo.RouteID and keeps
            ' only consignments whose LCVNo is null.
            Call GetData(" toPlace iN (Select Id from GroupInfo Where Routeid='" & Val(LPlace.Tag) & "') And LCVNo Is Null ")
        End If
    End Sub

    Private Sub LDriver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDriver.Click, Label4.Click
        Call Vis("d")
        Dim D As New frmSEARCH
        D.Query = " Select Top(50) ID,Name From GroupInfo where GroupInfo='DRIVER' and Name Like '#values#%'   "
        If D.ShowDialog = Windows.Forms.DialogResult.OK Then
            LDriver.Text = D.SelectedName
            LDriver.Tag = D.SelectedID
        End If
    End Sub

    Private Sub LLorry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labe.Click, LLorry.Click
        Call Vis("d")
        Dim D As New frmSEARCH
        D.Query = " Select Top(50) ID,Name From GroupInfo where GroupInfo='LORRY' and Name Like '#values#%'   "
        If D.ShowDialog = Windows.Forms.DialogResult.OK Then
            LLorry.Text = D.SelectedName
            LLorry.Tag = D.SelectedID
        End If
    End Sub
    ''' <summary>
    ''' Report data adapter and table, replaced on every LoadREPORT call.
    ''' </summary>
    Private Da As SqlClient.SqlDataAdapter
    Private DT As DataTable


    ''' <summary>
    ''' Builds the printout for the load chart whose LoadChart ID is given and shows it in
    ''' CrystalReportViewer1.
    ''' </summary>
    Sub LoadREPORT(ByVal ID As Integer)
        Try
            Dim PrimaryReportQuery As String
            Dim CrDs As DataSet
            Dim Prefix As String = General_Class.SingleString("select prefix from Login where id=1")
            ' Builds a summary text of total LRC for TOPAY, PAID and CREDIT consignments on this
            ' chart, and it is embedded in every report row as LRCMesage.
            Dim LRCMessage As String = "LRC:ToPay:" & General_Class.SingleInteger("Select SUM(LRC) from Transaction_Header L Where LCVNO='" & Val(ID) & "' And Type ='TOPAY'") & ", Paid:" & General_Class.SingleInteger("Select SUM(LRC) from Transaction_Header L Where LCVNO='" & Val(ID) & "' And Type ='PAID'") & ", Credit:" & General_Class.SingleInteger("Select SUM(LRC) from Transaction_Header L Where LCVNO='" & Val(ID) & "' And Type ='CREDIT'")
            ' LRVNO strips the leading "yy/mm" + Prefix + "-" part from VNo. Convert style 2 gives
            ' yy.mm.dd, the first five characters become yy/mm, and so with Prefix P a VNo of
            ' "yy/mmP-17" prints as 17. Prefix is quote-doubled because it is placed inside a SQL
            ' string literal.
            PrimaryReportQuery = "Select ROW_NUMBER ()Over(Order By ID) as SNo,(Select CompanyName from Login Where ID=1) as CompanyName,(Select Address1  from Login Where ID=1) as Address1,(Select Address2  from Login Where ID=1) as Address2,(Select Address3 from Login Where ID=1) as Address3,replace(VNo,Replace(Left(Convert(Nvarchar(20),Date,2),5),'.','/')+'" & Replace(Prefix, "'", "''") & "'+'-','') as LRVNO,Convert(NVarchar(20),Date,3) as LRDate,(select Tamil from GroupInfo Where L.FromPlace=ID) as FromPlace,(select Tamil from GroupInfo Where L.ToPlace=ID) as TOPlace,Qty as Items,LRC,Case when Type='PAID' THEN Gross else 0 end as Cash,Case when Type='CREDIT' THEN Gross else 0 end as credit,Case when Type='TOPAY' THEN Gross else 0 end as TOPAY,Gross,Tax,amount,(Select Name from GroupInfo Where ID=(Select Lorry from Loadchart Where ID=L.LCVNO)) as LorryNo,(Select Tamil from GroupInfo Where ID=(Select Place from Loadchart Where ID=L.LCVNO)) as Route,(Select Name from GroupInfo Where ID=(Select Driver from Loadchart Where ID=L.LCVNO)) as Driver ,(Select VNo from Loadchart Where ID=L.LCVNO) as VNo  ,(Select Convert(NVarchar(20),Date,103) as Date from Loadchart Where ID=L.LCVNO) as Date,'" & LRCMessage & "' AS LRCMesage from Transaction_Header L Where LCVNO='" & Val(ID) & "' "

            Da = New SqlClient.SqlDataAdapter(PrimaryReportQuery, General_Class.Con_Open)
            DT = New DataTable
            ' The adapter runs the query twice: once into DT and once into the dataset table named
            ' LoadChart, which is the data the report is bound to.
            Da.Fill(DT)
            CrDs = New DataSet
            Dim CrRpt As New CRT_LoadChart
            Da.Fill(CrDs, "LoadChart")
            CrRpt.SetDataSource(CrDs)
            CrystalReportViewer1.ReportSource = CrRpt
            CrystalReportViewer1.Zoom(1)
        Catch ex As Exception
            ' On failure the connection is closed, the viewer is emptied and the error shown.
            Call General_Class.ConClosed()
            CrystalReportViewer1.ReportSource = Nothing
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passing "d" shows the consignment grid. Any other value hides the grid and is read through
    ''' Val as a LoadChart ID to print, so CGV_CellClick's numeric Tag arrives here as its string
    ''' form.
    ''' </summary>
    Sub Vis(Optional ByVal G As String = "d")
        If G = "d" Then
            Me.D_Grid.Visible = True
            Me.CrystalReportViewer1.Visible = False
            Me.D_Grid.Dock = DockStyle.Fill
        Else
            Me.D_Grid.Visible = False
            Me.CrystalReportViewer1.Visible = True
            Me.CrystalReportViewer1.Dock = DockStyle.Fill
            Me.CrystalReportViewer1.Zoom(1)
            Me.CrystalReportViewer1.DisplayGroupTree = False
            Call LoadREPORT(Val(G))
        End If
    End Sub


    ''' <summary>
    ''' Clears the place, driver and lorry picks and lists the load charts dated FDate.Tag in CGV.
    ''' </summary>
    Sub LoadData()
        Me.LPlace.Text = ""
        Me.LPlace.Tag = 0

        Me.LDriver.Text = ""
        Me.LDriver.Tag = 0

        Me.LLorry.Text = ""
        Me.LLorry.Tag = 0
        Dim Loads As DataTable
        Me.CGV.Rows.Clear()
        ' Amount and qty are totals over the consignments whose LCVNo points to each chart.
        Loads = General_Class.Get_Datatable("Select id,VNo,convert(nvarchar(20),date,103) as date,Lorry,(Select Name from groupinfo where l.lorry=id) as LLorry,Driver,(Select Name from groupinfo where l.Driver=id) as LDriver,Place,(Select Name from groupinfo where l.Place=id) as LPlace,(Select Sum(amount) from Transaction_Header where l.id=lcvno) as Amount,(Select Sum(qty) from Transaction_Header where l.id=lcvno) as qty from LoadChart l Where DAte='" & FDate.Tag & "'")
        Dim LK As Integer

        For LK = 0 To Loads.Rows.Count - 1
            Me.CGV.Rows.Add()
            ' The row Tag keeps the LoadChart ID used by the Print and REM actions in
            ' CGV_CellClick.
            Me.CGV.Rows(LK).Tag = Val(Loads.Rows(LK).Item("id"))
            Me.CGV.Rows(LK).Cells(LCVNo.Name).Value = Loads.Rows(LK).Item("vno")
            Me.CGV.Rows(LK).Cells(Driver.Name).Value = Loads.Rows(LK).Item("ldriver")
            Me.CGV.Rows(LK).Cells(Place.Name).Value = Loads.Rows(LK).Item("lplace")
            Me.CGV.Rows(LK).Cells(Lorry.Name).Value = Loads.Rows(LK).Item("llorry")
            Me.CGV.Rows(LK).Cells(LDate.Name).Value = Loads.Rows(LK).Item("date")
            Me.CGV.Rows(LK).Cells(Article.Name).Value = Loads.Rows(LK).Item("qty")
            Me.CGV.Rows(LK).Cells(NetAmount.Name).Value = Loads.Rows(LK).Item("amount")
            ' These cell texts act as the Print and REM buttons that CGV_CellClick handles by
            ' column name.
            Me.CGV.Rows(LK).Cells(Print.Name).Value = "Print"
            Me.CGV.Rows(LK).Cells(Delete.Name).Value = "REM"
        Next

    End Sub
    ''' <summary>
    ''' Returns to the grid, lists every consignment with no load chart and resets the date to today
    ''' before LoadData reads it. LoadData filters on FDate.Tag, so the date must be set first.
    ''' </summary>
    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        Call Vis("d")
        Call GetData(" LCVNo Is Null ")
        FDate.Tag = Format(Now, "MM/dd/yyyy")
        FDate.Text = Format(Now, "dd/MM/yyyy")
        Call LoadData()

    End Sub

    ''' <summary>
    ''' Handles Print and REM in the load chart list. Any exception, such as from a header cell with
    ''' index -1, is swallowed.
    ''' </summary>
    Private Sub CGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGV.CellClick
        Try
            If Me.CGV.Columns(e.ColumnIndex).Name = Print.Name Then
                Call Vis(Val(Me.CGV.Rows(e.RowIndex).Tag))
            End If
            If Me.CGV.Columns(e.ColumnIndex).Name = Delete.Name Then
                If MsgBox("Confirm To Delete Entry?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Deleting the chart and then clearing LCVNo returns its consignments to the
                    ' unassigned pool. D_Grid only shows them again after a refresh or a route
                    ' pick, because LoadData does not reload D_Grid.
                    Call General_Class.Cmd_Execute("Delete from LoadChart Where ID='" & Val(Me.CGV.Rows(e.RowIndex).Tag) & "'")
                    Call General_Class.Cmd_Execute("Update  Transaction_Header  Set LCVNO=NULL Where LCVNO='" & Val(Me.CGV.Rows(e.RowIndex).Tag) & "'")

                    Call LoadData()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FDate.Click
        Dim D As New DATESEARCH
        ' The calendar opens on the date in the label's Tag, which must therefore always be in
        ' MM/dd/yyyy.
        D.MCalender.SetDate(Date.ParseExact(sender.Tag, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture))
        If D.ShowDialog = Windows.Forms.DialogResult.OK Then
            sender.Tag = Format(D.MCalender.SelectionStart.Date, "MM/dd/yyyy")
            sender.Text = Format(D.MCalender.SelectionStart.Date, "dd/MM/yyyy")
            Call LoadData()
        End If
    End Sub

    Private Sub LVNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVNo.Click

    End Sub

    Private Sub BTN_DeleteEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_DeleteEntry.Click

    End Sub
End Class
