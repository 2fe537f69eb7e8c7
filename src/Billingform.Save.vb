Partial Public Class Billingform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the bill on screen. TCheck must return an empty string first. A new bill gets the next
    ''' number for its prefix; an edited bill keeps its stored number. The header is then inserted
    ''' or updated, and the body rows are written again from the grid.
    ''' </summary>
    Private Sub BTN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Save.Click
        Try
            Vis("d")
            Dim TCh As String = TCheck()
            If TCh <> "" Then MsgBox(TCh) : Exit Sub
            Dim fid As String = ""
            ' The number prefix is L_V_No when it holds text, else "KR", followed by pf.
            If L_V_No.Text = "" Then
                fid = "KR"
            Else
                fid = L_V_No.Text

            End If
            Dim TLCustomer As String = ""
            Dim TLmobile As String = ""
            ' PAID matches in any letter case, and so does topay. For these types the typed name
            ' and mobile go to the Local columns. Setting the Tag to "NULL" makes Val return 0, so
            ' Customer is stored as 0.
            If TType.Text.ToUpper = "PAID" Or TType.Text.ToLower() = "topay" Then
                TLmobile = TMobile.Text.Replace("'", "''")
                TLCustomer = TCustomer.Text.Replace("'", "''")
                TCustomer.Tag = "NULL"
            End If
            Dim vpx As String = (fid & pf).Replace("'", "''")
            ' Strips "prefix-" from each matching VNo, casts the rest to BigInt, takes the maximum
            ' and adds 1. For example, P-7 and P-12 give P-13. With no match, ISNULL gives 0 and
            ' the result is P-1.
            LVNo.Text = SingleString("select '" & vpx & "-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'" & vpx & "-',''))),0)+1) from Transaction_Header Where VNo Like '" & vpx & "-%'")
            ' A bill number typed into M_BNo replaces the generated one.
            If M_BNo.Text <> "" Then LVNo.Text = M_BNo.Text
            ' This test is exact upper case, unlike the one above. TOPAY bills are numbered with
            ' pf alone, and this number wins even over M_BNo.
            If TType.Text = "TOPAY" Then
                fid = ""
                vpx = (fid & pf).Replace("'", "''")
                LVNo.Text = SingleString("select '" & vpx & "-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'" & vpx & "-',''))),0)+1) from Transaction_Header Where VNo Like '" & vpx & "-%'")
            End If
            Dim LVv As String = LVNo.Text
            Dim stat As Boolean = False
            ' LVNo.Tag holds the header ID of a loaded bill. TClear sets it to "", which Val reads
            ' as 0, so the bill is inserted.
            If Val(LVNo.Tag) = 0 Then
                ' Receipt and Balance start at 0 and Consigner is left empty. The date comes from
                ' LDate.Tag, kept in MM/dd/yyyy form.
                stat = Cmd_Execute("Insert Into Transaction_Header(VNo,Receipt,Customer,Amount " & _
                                     ",Balance ,Date,Type,LocalCustomer,LocalMobileNo,Note,FromPlace,ToPlace,Consigner,Consignee,ArticleValue,LRC,DD,Gross,Tax,qty,GSTIN,UserName)" & _
                                         "Values('" & Replace(LVv, "'", "''") & "','" & 0 & "','" & Val(TCustomer.Tag) & "'," & _
                                         "'" & Val(CAmount.Text) & "'  ," & _
                                         "'" & 0 & "','" & LDate.Tag & "','" & TType.Text.Replace("'", "''") & "',N'" & TLCustomer & "','" & TLmobile & "','" & TNotes.Text.Replace("'", "''") & "','" & Val(FromPlace.Tag) & "','" & Val(ToPlace.Tag) & "',N'',N'" & ConSignee.Text.Replace("'", "''") & "'," & _
                                          "'" & Val(ArticleValue.Text) & "','" & Val(LRC.Text) & "','" & Val(DD.Text) & "','" & TGross & "','" & TTax & "','" & tqty & "','" & TGSTIN.Text.Replace("'", "''") & "','" & Val(Mainform.M_UserID) & "')")

            Else
                stat = Cmd_Execute("Update Transaction_Header Set Receipt='" & 0 & "',Gross='" & TGross & "',Tax='" & TTax & "'," & _
                                   "qty='" & tqty & "',Customer='" & Val(TCustomer.Tag) & "',Amount='" & Val(CAmount.Text) & "',FromPlace='" & Val(FromPlace.Tag) & "',ToPlace='" & Val(ToPlace.Tag) & "',Consigner=N'',Consignee=N'" & ConSignee.Text.Replace("'", "''") & "',ArticleValue='" & Val(ArticleValue.Text) & "',LRC='" & Val(LRC.Text) & "',DD='" & Val(DD.Text) & "'  ,Balance='" & 0 & "', Type='" & TType.Text.Replace("'", "''") & "',LocalCustomer=N'" & TLCustomer & "',Date='" & LDate.Tag & "',LocalMobileNo='" & TLmobile & "',Note='" & TNotes.Text.Replace("'", "''") & "',GSTIN='" & TGSTIN.Text.Replace("'", "''") & "',UserName='" & Val(Mainform.M_UserID) & "' Where ID='" & Val(LVNo.Tag) & "'")
                ' The update leaves VNo unchanged, so the stored number is read back. The body
                ' rows then match the header even if LVNo.Text now shows a newly generated number.
                LVv = SingleString("Select VNO from Transaction_Header where ID='" & Val(LVNo.Tag) & "'")
                If stat Then
                    ' Old body rows are removed only after the header update succeeds. They are
                    ' written again by the loop below.
                    Cmd_Execute("Delete From Transaction_Body Where VNo=(select VNo from Transaction_Header Where ID='" & Val(LVNo.Tag) & "')")
                End If
            End If
            If stat Then
                ' Stops before the grid's last row, which TCheck also counts as empty. Three rows
                ' on screen give i = 0 and 1.
                For i As Integer = 0 To CGV.Rows.Count - 2
                    ' VB's And does not short-circuit, so every row is still inserted after a
                    ' failure. stat ends False if any insert failed.
                    stat = stat And Cmd_Execute("Insert Into Transaction_Body(VNo,Product,STax,ITax,Qty,Rate,Gross,Tax,NetAmount)" & _
                                                  "Values('" & Replace(LVv, "'", "''") & _
                                                     "','" & (CGV.Rows(i).Cells(ProductName.Name).Value & "").ToUpper.Replace("'", "''") & _
                                                     "','" & Val(CGV.Rows(i).Cells(STax.Name).Value) & _
                                                     "','" & Val(CGV.Rows(i).Cells(ITax.Name).Value) & _
                                                     "','" & Val(CGV.Rows(i).Cells(Qty.Name).Value) & _
                                                     "','" & Val(CGV.Rows(i).Cells(Rate.Name).Value) & _
                                                     "' ,'" & Val(CGV.Rows(i).Cells(Gross.Name).Value) & _
                                                     "' ,'" & Val(CGV.Rows(i).Cells(Tax.Name).Value) & _
                                                     "','" & Val(CGV.Rows(i).Cells(NetAmount.Name).Value) & "')")
                Next
                ' On success the form is cleared but keeps its date (True), and the list is
                ' reloaded.
                If stat Then TClear(True) : GetData("", 0) Else MsgBox("Plz Check the Error")
            End If
        Catch ex As Exception
            ' Steps already run before the exception are not undone.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Resets every field for a new bill. B = True keeps the current bill date.
    ''' </summary>
    Public Sub TClear(Optional ByVal B As Boolean = False)
        Vis("d")
        TType.Focus()
        LVNo.Tag = ""
        Dim fid As String = ""
        If L_V_No.Text = "" Then
            fid = "KR"
        Else
            fid = L_V_No.Text
        End If
        TCustomer.BackColor = Color.White
        Dim vpx As String = (fid & pf).Replace("'", "''")
        ' Shows the next number using the same query as the save.
        LVNo.Text = SingleString("select '" & vpx & "-'+Convert(NVarchar(20),ISNULL( Max(Convert(BigInt,Replace(VNo,'" & vpx & "-',''))),0)+1) from Transaction_Header Where VNo Like '" & vpx & "-%'")
        M_BNo.Text = ""
        CGV.Rows.Clear()
        FromPlace.Text = ""
        FromPlace.Tag = 0
        ' A nonzero MFromPlace presets From Place and looks up its name in GroupInfo.
        If Val(Mainform.MFromPlace) <> 0 Then
            FromPlace.Tag = Val(Mainform.MFromPlace)
            FromPlace.Text = SingleString("Select Name from GroupInfo Where Id='" & Val(FromPlace.Tag) & "'")
            FromPlace.ReadOnly = False
        End If
        ToPlace.Text = ""
        ToPlace.Tag = 0
        ConSignee.Text = ""
        ArticleValue.Text = ""
        TGSTIN.Text = ""
        TGross = 0
        TTax = 0
        tqty = 0
        LRC.Text = ""
        DD.Text = ""
        ' The Tag keeps MM/dd/yyyy for the SQL text, and Text shows dd/MM/yyyy.
        If B = False Then LDate.Tag = Format(Now, "MM/dd/yyyy") : LDate.Text = Format(Now, "dd/MM/yyyy")
        TCustomer.Tag = 0
        TCustomer.Text = ""
        TMobile.Text = ""
        TType.Text = ""
        TNotes.Text = ""
    End Sub
    ''' <summary>
    ''' Builds the names of missing fields; an empty result means the bill may be saved. An
    ''' exception is returned as its message, which also blocks the save.
    ''' </summary>
    Public Function TCheck() As String
        Try
            Dim TE As String = ""
            ' A customer is required only for CREDIT bills.
            If Val(TCustomer.Tag) = 0 Then If TType.Text = "CREDIT" Then TE = TE & "Customer "
            If Val(FromPlace.Tag) = 0 Then TE = TE & "FromPlace "
            If Val(ToPlace.Tag) = 0 Then TE = TE & "ToPlace "
            If Val(ArticleValue.Text) = 0 Then TE = TE & "ArticleValue "
            ' Amount less LRC must not be zero. For example, Amount 50 with LRC 50 is flagged.
            If ((Val(CAmount.Text) - Val(LRC.Text)) = 0) Then TE = TE & "Particulars Missing..."
            ' One row means the grid holds only its empty last row.
            If CGV.Rows.Count = 1 Then TE = TE & " Particulars Missing..."
            Return TE
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    Private Sub BTN_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_New.Click
        TClear()
        GetData("", 0)
    End Sub
    ''' <summary>
    ''' Deletes the body rows, then the header, by the number shown. Only the header result decides
    ''' whether the form is cleared, and errors are dropped without a message.
    ''' </summary>
    Private Sub BTN_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Delete.Click
        Try
            If MsgBox("Confirm To Delete " + LVNo.Text + "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim stat As Boolean = False
                stat = Cmd_Execute("Delete from Transaction_Body Where VNo='" + LVNo.Text.Replace("'", "''") + "'")
                stat = Cmd_Execute("Delete from Transaction_Header Where VNo='" + LVNo.Text.Replace("'", "''") + "'")
                If stat = True Then TClear(True) : GetData("", 0)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets both range dates to today, Tag in MM/dd/yyyy and Text in dd/MM/yyyy, then reloads the
    ''' list.
    ''' </summary>
    Private Sub BTNRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        Try
            Vis("d")
            FDate.Tag = Format(Now, "MM/dd/yyyy")
            FDate.Text = Format(Now, "dd/MM/yyyy")
            TDate.Tag = Format(Now, "MM/dd/yyyy")
            TDate.Text = Format(Now, "dd/MM/yyyy")
            GetData("", 0)
        Catch ex As Exception

        End Try
    End Sub


End Class
