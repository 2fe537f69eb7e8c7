Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Shared helpers that run SQL Server queries over one module-level connection, store and load
''' images as byte arrays, and tie the program to a machine with an MD5 fingerprint. Most query
''' helpers call ConOpen first, which reuses Con while it is open and rebuilds it from the settings
''' once it is closed, then leave it open for the next call. On failure they call ConClosed and
''' return a neutral value such as 0, "", False or Nothing instead of throwing. Get_Datatable and
''' Get_NoDBDatatable replace Con with a fresh connection, so a later ConOpen sees that object
''' rather than the earlier one.
''' </summary>
Module General_Class
    ''' <summary>
    ''' Shared by every query helper; it stays open between calls and is only closed on an error or
    ''' by the helpers that replace it.
    ''' </summary>
    Dim Con As SqlConnection
    Dim Cmd As SqlCommand
    Dim Dr As SqlDataReader
    Dim Da As SqlDataAdapter
    ''' <summary>
    ''' Holds the table most recently filled by a Get_* helper; each fill assigns a new DataTable,
    ''' so a table returned earlier is not changed by later calls.
    ''' </summary>
    Dim Dt As DataTable
    Public S_Name As String = ""
    Public D_Name As String = ""
    ''' <summary>
    ''' S_Servername and S_Company are filled from the first two comma-separated fields of
    ''' backupdata.txt by GetConnectionString.
    ''' </summary>
    Public S_Company As String = ""
    Public S_Servername As String = ""
    ''' <summary>
    ''' Goes through an SMO ServerConnection rather than SqlCommand, so a script split into batches
    ''' by GO lines can run in one call; it always uses ConString with no fallback, and any error
    ''' gives False.
    ''' </summary>
    Public Function Update_Information(ByVal Querystr As String) As Boolean
        Try

            Dim newServer As Server = New Server(New ServerConnection(New SqlConnection(My.Settings.ConString)))
            newServer.ConnectionContext.ExecuteNonQuery(Querystr)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns the shared connection after ConOpen, so the caller holds the same object the helpers
    ''' use and closing it affects them too.
    ''' </summary>
    Function Con_Open() As SqlConnection
        Call ConOpen()
        Return Con
    End Function
    ''' <summary>
    ''' Both the try and catch paths pick ConString when it is non-empty and otherwise the
    ''' ConnectionString setting; if the second open also fails, Con is left unopened and the
    ''' caller's command fails instead.
    ''' </summary>
    Sub ConOpen()
        Try
            ' On the first call Con is Nothing, so reading State throws and the catch branch
            ' builds and opens the connection.
            If Con.State = ConnectionState.Closed Then
                Con = New SqlConnection
                If My.Settings.ConString = "" Then
                    Con.ConnectionString = My.Settings.ConnectionString
                Else
                    Con.ConnectionString = My.Settings.ConString
                End If

                Con.Open()
            End If
        Catch ex As Exception
            Try
                Con = New SqlConnection
                If My.Settings.ConString = "" Then
                    Con.ConnectionString = My.Settings.ConnectionString
                Else
                    Con.ConnectionString = My.Settings.ConString
                End If

                Con.Open()
            Catch es As Exception

            End Try

        End Try

    End Sub
    ''' <summary>
    ''' Errors, including Con being Nothing, are swallowed so it can be called from any catch block.
    ''' </summary>
    Sub ConClosed()

        Try
            If Con.State = ConnectionState.Open Then
                Con.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Two independent reads: a failure in backupdata.txt does not stop Data.txt from being read,
    ''' and the returned string is the whole text of Data.txt, or "" if that file cannot be read.
    ''' </summary>
    Public Function GetConnectionString() As String
        Try
            Dim _Path As String
            Dim ssReader As System.IO.StreamReader
            _Path = Application.StartupPath & "\backupdata.txt"
            ssReader = New System.IO.StreamReader(_Path)

            Dim str() As String
            str = ssReader.ReadToEnd.Split(","c)
            ssReader.Close()
            ' For a file holding "ServerA,CompanyB", S_Servername becomes "ServerA" and S_Company
            ' "CompanyB"; with no comma, str(1) throws after S_Servername is already set.
            S_Servername = str(0)
            S_Company = str(1)

        Catch ex As Exception

        End Try
        Try
            Dim rPath As String = Application.StartupPath & "\Data.txt"
            Dim rReader As New System.IO.StreamReader(rPath)
            Dim rData As String = rReader.ReadToEnd
            rReader.Close()
            Return rData
        Catch ex As Exception
        End Try
        Return ""
    End Function
    Public Function Sys_HostName() As String
        Sys_HostName = System.Net.Dns.GetHostName()
        Return Sys_HostName
    End Function
    ''' <summary>
    ''' Uses late binding to the Scripting.FileSystemObject COM object, so it works only where that
    ''' component is registered; any failure returns "".
    ''' </summary>
    Public Function Sys_HardDriveNo() As String
        Try
            Dim FSO As Object
            Dim oDrive As Object
            Dim SerialNum As Long

            'Here we are creating the File System Object 
            FSO = CreateObject("Scripting.FileSystemObject")

            'Set the object to the drive of the application folder
            With FSO
                ' The drive is taken from the application's base folder, so moving the program to
                ' another drive changes the serial and therefore the fingerprint.
                oDrive = .GETdRIVE(.GetDriveNAME(AppDomain.CurrentDomain.BaseDirectory))
            End With

            'Read the serial number of that drive
            With oDrive
                ' A drive that is not ready gives -1 instead of a serial.
                If .isReady Then SerialNum = .SerialNumber Else SerialNum = -1
            End With

            'Now kill the objects 
            oDrive = Nothing
            FSO = Nothing
            ' The Long is turned into its decimal text by the String return type, so -1 comes back
            ' as "-1".
            Return SerialNum
        Catch ex As Exception
            Return ""
        End Try

    End Function
    Public Function Sys_OSName() As String
        Sys_OSName = My.Computer.Info.OSFullName()
        Return Sys_OSName
    End Function
    Public Function Sys_ComputerName() As String
        Sys_ComputerName = My.Computer.Name
        Return Sys_ComputerName
    End Function
    ''' <summary>
    ''' Combines host name, drive serial, computer name and OS name into one string and returns its
    ''' MD5 as 32 lowercase hex characters.
    ''' </summary>
    Public Function Sys_Security() As String
        Dim oMD5 As New MD5CryptoServiceProvider
        Dim strStr As String = Sys_HostName() & Sys_HardDriveNo() & Sys_ComputerName() & Sys_OSName()
        Dim byteArray() As Byte
        ' ASCII encoding turns any non-ASCII character in these names into '?', so such names
        ' share bytes in the hash input.
        byteArray = oMD5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(strStr))
        Dim oStringBuilder As New System.Text.StringBuilder
        For Each b As Byte In byteArray
            oStringBuilder.Append(b.ToString("x2"))
        Next
        Return oStringBuilder.ToString()
    End Function
    ''' <summary>
    ''' Same MD5-to-hex conversion as Sys_Security but over a caller-supplied string; "x2" pads each
    ''' byte, so the result is always 32 characters.
    ''' </summary>
    Public Function Get_Security(ByVal str As String) As String
        Dim oMD5 As New MD5CryptoServiceProvider
        Dim strStr As String = str
        Dim byteArray() As Byte
        byteArray = oMD5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(strStr))
        Dim oStringBuilder As New System.Text.StringBuilder
        For Each b As Byte In byteArray
            oStringBuilder.Append(b.ToString("x2"))
        Next
        Return oStringBuilder.ToString()
    End Function
    ''' <summary>
    ''' Passes only when the first line of mscorsql.dll in the startup folder equals the MD5 of the
    ''' Sys_Security hex string, a hash of a hash; a missing file or any error gives False.
    ''' </summary>
    Public Function CheckSecurity() As Boolean
        Try
            Dim rReader As New System.IO.StreamReader(Application.StartupPath & "\mscorsql.dll")
            Dim rData As String = rReader.ReadLine
            Dim host As String = Sys_Security()

            ' The stored value must therefore be Get_Security(Sys_Security()) computed on this
            ' same machine and drive.
            Dim Userstr As String = Get_Security(host)
            If rData = Userstr Then
                Return True
            End If
            rReader.Close()

        Catch ex As Exception

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Overwrites mscorsql.dll with Sec as a single line, which CheckSecurity later compares by
    ''' ReadLine.
    ''' </summary>
    Public Function WriteSecurity(ByVal Sec As String) As Boolean
        Try
            Dim rWriter As System.IO.StreamWriter
            rWriter = New System.IO.StreamWriter(Application.StartupPath & "\mscorsql.dll")
            rWriter.WriteLine(Sec)
            rWriter.Close()
        Catch ex As Exception

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns True while the highest ID across the four tables is below 100.
    ''' </summary>
    Public Function Find_TrialExpired() As Boolean
        ' If the highest IDs are 40, 75, 12 and 0, the outer MAX is 75 and the result is True; if
        ' every table is empty the NULL cannot convert to Integer and SingleInteger returns 0,
        ' which also gives True.
        Dim id As Integer = SingleInteger("SELECT MAX(ID) FROM(SELECT MAX(ID)AS ID FROM Master_Account UNION ALL SELECT MAX(ID) FROM Master_Product UNION ALL SELECT MAX(ID) FROM Sales_Body  UNION ALL SELECT MAX(ID) FROM Cash_Body  ) AS T ")
        If id < 100 Then Return True

        Return False
    End Function
    ''' <summary>
    ''' Like Cmd_Execute_II, but a failure is also appended to errorfile.txt as the message followed
    ''' directly by the query text.
    ''' </summary>
    Public Function Cmd_Execute(ByVal Qry As String) As Boolean
        Try

            ConOpen()
            Using Cmd As New SqlCommand(Qry, Con)
                Cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            ConClosed()
            Error_Update(ex.Message & Qry)
            Return False
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Opens errorfile.txt in append mode, so entries build up across runs; the timestamp and text
    ''' are written with no separator between them.
    ''' </summary>
    Public Sub Error_Update(ByVal str As String)
        Try
            Dim rWriter As System.IO.StreamWriter
            rWriter = New System.IO.StreamWriter(Application.StartupPath & "\errorfile.txt", True)
            rWriter.Write(Now() & str & vbCrLf)
            rWriter.Close()
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Silent variant: failures only close the connection and return False, with nothing logged.
    ''' </summary>
    Public Function Cmd_Execute_II(ByVal Qry As String) As Boolean

        Try
            ConOpen()
            Using Cmd As New SqlCommand(Qry, Con)
                Cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            ConClosed()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds its own connection, always from the ConnectionString setting, with a 27-second
    ''' connect timeout and a 150-second command timeout, then closes it; it becomes Con, so the
    ''' next ConOpen finds it closed and rebuilds.
    ''' </summary>
    Public Function Get_Datatable_Timeout(ByVal Qry As String) As DataTable
        Try

            Con = New SqlConnection()
            Con.ConnectionString = My.Settings.ConnectionString & ";Timeout=27"
            Con.Open()


            Using Da As New SqlDataAdapter(Qry, Con)
                Da.SelectCommand.CommandTimeout = 150
                Dt = New DataTable
                Da.Fill(Dt)
            End Using
            Con.Close()
            Return Dt
        Catch ex As Exception
            Con.Close()
            Return Nothing
        Finally

        End Try
    End Function
    ''' <summary>
    ''' The Single* helpers convert the ExecuteScalar result to their return type; no rows gives
    ''' Nothing, which converts to 0 or False, while a database NULL fails to convert and the catch
    ''' returns 0 or False.
    ''' </summary>
    Public Function SingleSingle(ByVal Qry As String) As Single
        Try
            ConOpen()
            Cmd = New SqlCommand(Qry, Con)
            ' Cmd is the module field, so it is overwritten by each of these calls and not
            ' disposed.
            Return Cmd.ExecuteScalar
        Catch ex As Exception
            ConClosed()
            Return 0
        End Try
    End Function
    Public Function SingleDouble(ByVal Qry As String) As Double
        Try
            ConOpen()
            Cmd = New SqlCommand(Qry, Con)
            Return Cmd.ExecuteScalar
        Catch ex As Exception
            ConClosed()
            Return 0
        End Try
    End Function
    Public Function SingleDecimal(ByVal Qry As String) As Decimal
        Try
            ConOpen()
            Cmd = New SqlCommand(Qry, Con)
            Return Cmd.ExecuteScalar
        Catch ex As Exception
            ConClosed()
            Return 0
        End Try
    End Function
    Public Function SingleBoolean(ByVal Qry As String) As Boolean
        Try
            ConOpen()
            Cmd = New SqlCommand(Qry, Con)
            Return Cmd.ExecuteScalar
        Catch ex As Exception
            ConClosed()
            Return False
        End Try
    End Function
    Public Function SingleInteger(ByVal Qry As String) As Integer
        Try

            ConOpen()
            Cmd = New SqlCommand(Qry, Con)
            Return Cmd.ExecuteScalar
        Catch ex As Exception
            ConClosed()
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Runs on the shared connection; only a command timeout is retried, through
    ''' Get_Datatable_Timeout with a longer limit, and every other error returns Nothing.
    ''' </summary>
    Public Function Get_Datatable(ByVal Qry As String) As DataTable
        Dim Timeout As Boolean = False
        Try

            ConOpen()

            Using Da As New SqlDataAdapter(Qry, Con)
                Dt = New DataTable
                Da.Fill(Dt)
            End Using
            Return Dt
        Catch ex As Exception
            ConClosed()
            ' Matching relies on the exact English text of the SqlClient timeout message, so a
            ' localized message is treated as an ordinary error.
            If ex.Message.Contains("Timeout expired.  The timeout period elapsed prior to completion of the operation or the server is not responding") Then
                Timeout = True
            Else
                Return Nothing
            End If
        End Try
        If Timeout Then
            Return Get_Datatable_Timeout(Qry)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Stores a file's bytes into one column of the rows matched by Condition; table, column and
    ''' condition are placed in the SQL text as given, and only the image travels as a parameter.
    ''' </summary>
    Public Sub WriteImage(ByVal ImgLocation As String, ByVal FieldName As String, ByVal Condition As String, ByVal TableName As String, Optional ByVal NoExt As Boolean = False, Optional ByVal MaxImageBytes As Long = 512000)
        If ImgLocation = "" Then Return
        Dim fObject As New System.IO.FileInfo(ImgLocation)
        Dim iData As Object = Nothing
        Dim imgType As String
        imgType = System.IO.Path.GetExtension(ImgLocation).ToLower
        Dim Qry As String = ""
        Dim BytesLength As Long
        BytesLength = fObject.Length
        ' With the default limit of 512000 bytes the message reads 500KB (512000 / 1024).
        If (BytesLength > MaxImageBytes) Then
            MsgBox("File Size Should Be Less Than " & MaxImageBytes / 1024 & "KB")
            Return
        End If
        ' NoExt skips the extension check, letting any file within the size limit be stored.
        If NoExt = True Then GoTo Read_Bytes
        Dim IsKnownImageType As Boolean
        ' Names such as .icon, .memorybmp and .guid match the words used by Get_ImgExtension and
        ' ImageFormat rather than usual file extensions.
        IsKnownImageType = (imgType = ".jpg") Or (imgType = ".png") Or (imgType = ".bmp") Or (imgType = ".gif") Or (imgType = ".emf") Or (imgType = ".exif") Or (imgType = ".icon") Or (imgType = ".jpeg") Or (imgType = ".memorybmp") Or (imgType = ".tiff") Or (imgType = ".guid") Or (imgType = ".wmf")
        If Not IsKnownImageType Then
            MsgBox("File Format Is Not Supported", vbCritical)
            Return
        End If
Read_Bytes:
        Dim imgName As String = System.IO.Path.GetFileNameWithoutExtension(ImgLocation)
        iData = Get_ImageByte(ImgLocation)
        Qry = "Update " & TableName & " Set " & FieldName & "=@BIMAGE WHERE " & Condition
        Dim HT As New Hashtable
        HT.Add("@BIMAGE", iData)
        Cmd_ExecuteParameter(Qry, HT)
    End Sub
    ''' <summary>
    ''' Maps the image's RawFormat to a lowercase name; a format not listed gives "", and "jpg" is
    ''' returned only when an exception occurs, such as a Nothing image.
    ''' </summary>
    Public Function Get_ImgExtension(ByVal Image As Image) As String
        Dim ext As String = ""
        Try
            If Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Bmp) Then
                ext = "bmp"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Emf) Then
                ext = "emf"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Exif) Then
                ext = "exif"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Gif) Then
                ext = "gif"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Icon) Then
                ext = "icon"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Jpeg) Then
                ' JPEG images come back as "jpeg", not "jpg".
                ext = "jpeg"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.MemoryBmp) Then
                ext = "memorybmp"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Png) Then
                ext = "png"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Tiff) Then
                ext = "tiff"
            ElseIf Image.RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Wmf) Then
                ext = "wmf"
            End If
            Return ext
        Catch ex As Exception
            Return "jpg"
        End Try

    End Function
    ''' <summary>
    ''' Checks only that the value converts to a non-Nothing byte array, for example a binary
    ''' column; the bytes are not decoded.
    ''' </summary>
    Public Function IsImage(ByVal ImgByte As Object) As Boolean
        Try

            ' A DBNull value fails this conversion and lands in the catch, giving False.
            Dim InImage As Byte() = ImgByte
            If InImage Is Nothing Then Return False
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing when the value is not a byte array or the bytes cannot be decoded as an
    ''' image.
    ''' </summary>
    Public Function Get_Image(ByVal ImgByte As Object) As Image
        Try
            Dim InImage As Byte() = ImgByte

            Dim oMemoryStream As New System.IO.MemoryStream(InImage, 0, InImage.Length)
            oMemoryStream.Write(InImage, 0, InImage.Length)

            ' validateImageData is True, so invalid image data raises here and is turned into
            ' Nothing by the catch.
            Return System.Drawing.Image.FromStream(oMemoryStream, True, True)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Each Hashtable key becomes the SQL parameter name with its value, so keys must carry the "@"
    ''' used in the query; errors are shown in a message box instead of being returned.
    ''' </summary>
    Public Sub Cmd_ExecuteParameter(ByVal Qry As String, ByVal HT As Hashtable)
        Try
            ConOpen()
            Cmd = New SqlCommand(Qry, Con)
            For Each str As String In HT.Keys
                Cmd.Parameters.Add(New SqlParameter(str, HT.Item(str)))
            Next
            Cmd.ExecuteNonQuery()

        Catch ex As Exception

            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the whole file; Nothing is returned if it cannot be opened.
    ''' </summary>
    Public Function Get_ImageByte(ByVal ImgPath As String) As Byte()
        Try
            Dim _FileInfo As New System.IO.FileInfo(ImgPath)
            Dim _NumBytes As Long = _FileInfo.Length

            Dim _FStream As New System.IO.FileStream(_FileInfo.FullName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim _BinaryReader As New System.IO.BinaryReader(_FStream)
            ' CInt limits the read to files under 2 GB; WriteImage's size check keeps its callers
            ' far below that.
            Dim _ImageData() As Byte = _BinaryReader.ReadBytes(CInt(_NumBytes))
            _BinaryReader.Close()
            Return _ImageData
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other helpers, it always discards the shared connection and opens a new one with
    ''' the same ConString-or-ConnectionString choice.
    ''' </summary>
    Public Function Get_NoDBDatatable(ByVal Qry As String) As DataTable

        Try
            ConClosed()
            Con = New SqlConnection()
            If My.Settings.ConString = "" Then
                Con.ConnectionString = My.Settings.ConnectionString
            Else
                Con.ConnectionString = My.Settings.ConString
            End If
            Con.Open()
            Using Da As New SqlDataAdapter(Qry, Con)
                Dt = New DataTable
                Da.Fill(Dt)
            End Using
            Return Dt
        Catch ex As Exception
            ConClosed()
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The adapter keeps the Con object current at the time of the call, so a later helper that
    ''' replaces Con does not change it.
    ''' </summary>
    Public Function DATAADAPTER(ByVal Qry As String) As SqlDataAdapter
        Try

            ConOpen()

            Return New SqlDataAdapter(Qry, Con)

        Catch ex As Exception

            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' A missing row gives Nothing, which becomes "" here; a NULL value fails the String conversion
    ''' and also ends as "" through the catch.
    ''' </summary>
    Public Function SingleString(ByVal Qry As String) As String
        Try
            Dim Vl As String
            ConOpen()
            Using Cmd As New SqlCommand(Qry, Con)
                Vl = Cmd.ExecuteScalar
            End Using
            If Vl Is Nothing Then Return ""
            Return Vl
        Catch ex As Exception
            ConClosed()
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Unlike the typed helpers, the raw result is passed back, so callers may receive DBNull.Value
    ''' for a NULL and Nothing for no rows.
    ''' </summary>
    Public Function SingleObject(ByVal Qry As String) As Object
        Try
            Dim Vl As Object
            ConOpen()
            Using Cmd As New SqlCommand(Qry, Con)
                Vl = Cmd.ExecuteScalar
            End Using
            Return Vl
        Catch ex As Exception
            ConClosed()
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Keeps Search_Table filled with consignee names from Transaction_Header, each tagged
    ''' 'Consignee' in SType.
    ''' </summary>
    Public Sub Update_Database()
        Try
            ' A count of 0 means Search_Table has no Name column, which here means the table has
            ' not been created yet; SELECT INTO then creates it from distinct consignees.
            If SingleInteger("SELECT COUNT(*) FROM [INFORMATION_SCHEMA].[COLUMNS] WHERE TABLE_NAME ='SEARCH_TABLE' AND COLUMN_NAME = 'Name'") = 0 Then
                Cmd_Execute("Select Distinct(Consignee) as  Name,'Consignee' as SType Into Search_Table from  Transaction_header")
            End If
            ' Runs on every call, adding only consignees whose names are not already in
            ' Search_Table, so repeated calls do not add names already present.
            Cmd_Execute("INSERT INTO SEARCH_TABLE SELECT CONSIGNEE,'Consignee' FROM Transaction_Header WHERE CONSIGNEE NOT IN (SELECT NAME FROM Search_Table )")
        Catch ex As Exception

        End Try
    End Sub
End Module
