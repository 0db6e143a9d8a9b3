Imports System.Data.OleDb
Imports JRO

Public Class DBUtil

    ''' <summary>
    ''' Public sentinel id with the value -1. No member of this class reads it.
    ''' </summary>
    Public Const WILDCARD_ID As Integer = -1

    ''' <summary>
    ''' One connection shared by Connection, BackUp, TableBackup, Restore and the compact routines.
    ''' Connection only sets its connection string, so the caller must open it afterwards.
    ''' </summary>
    Private DBConnection As New OleDbConnection
    ''' <summary>
    ''' One adapter is reused for every table. Each loop pass replaces its SelectCommand, so only
    ''' one table's SELECT is attached at a time.
    ''' </summary>
    Private DBDataAdapter As New OleDbDataAdapter
    ''' <summary>
    ''' The builder is attached to the adapter so that Update can derive INSERT commands from each
    ''' table's SELECT *.
    ''' </summary>
    Private DBCommandBuilder As System.Data.OleDb.OleDbCommandBuilder
    Private ConnString As String
    Private Encrypting As Boolean
    ''' <summary>
    ''' Holds every table read by TableBackup, which writes it out as XML. During Restore it holds
    ''' the merged backup rows that are pushed back through the adapter.
    ''' </summary>
    Private DBDataSet As New DataSet 'ใช้เก็บข้อมูลจากฐานข้อมูลเก่า
    ''' <summary>
    ''' Restore loads the backup XSD and then the XML into this set before merging it into
    ''' DBDataSet.
    ''' </summary>
    Private DBNewDS As New DataSet  'ใช้เก็บข้อมูลจากฐานข้อมูลใหม่
    Private SrcFile As String
    ''' <summary>
    ''' Despite its name, this is treated as a folder. TableBackup checks it with Directory.Exists
    ''' and appends Backup plus a dated subfolder.
    ''' </summary>
    Private DestFile As String
    ''' <summary>
    ''' The dated backup folder, built from month, day and year with no zero padding. For month 3,
    ''' day 7 it is DestFile\Backup\3-7-&lt;year&gt;.
    ''' </summary>
    Private Dir As String

    Property SrcPath() As String
        Get
            Return SrcFile
        End Get
        Set(ByVal Value As String)
            SrcFile = Value
        End Set
    End Property

    Property DestPath() As String
        Get
            Return DestFile
        End Get
        Set(ByVal Value As String)
            DestFile = Value
        End Set
    End Property

    ''' <summary>
    ''' Compacts the Jet file into Temp.FMD in the same folder, copies that over the original, then
    ''' deletes the temp file. DBPath must end with a separator because it is joined directly to the
    ''' file names. Returns True only if every step ran; any exception shows a message and returns
    ''' False.
    ''' </summary>
    Public Function CompactRepairAccessDB(ByVal DBPath As String, ByVal DBFile As String) As Boolean
        Dim ErrMsg As String
        Dim cls As New JRO.JetEngine ' Jet Engine Class
        Dim NewDb As String
        Dim CurrentDB As String

        Try
            Application.DoEvents()
            ' Closing the shared connection first means this object holds no open handle on the
            ' file while it is compacted.
            If DBConnection.State = ConnectionState.Open Then DBConnection.Close()
            CurrentDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & DBPath & DBFile
            ' Engine Type 5 selects the Jet 4.0 file format for the compacted copy.
            NewDb = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & DBPath & "Temp.FMD;Jet OLEDB:Engine Type = 5"
            cls.CompactDatabase(CurrentDB, NewDb)

            'ย้ายการเปลี่ยนชื่อก่อนลบเพราะมีโอกาสเกิดการไม่รับรู้ข้อมูลถ้าไม่ปิดฐานข้อมูลอาจทำให้เสียหายได้
            Dim fInfo As New System.IO.FileInfo(DBPath & "Temp.FMD")
            ' Overwriting by copy means the original is replaced only once the compacted file
            ' exists. If CompactDatabase throws, the original file is never touched.
            fInfo.CopyTo(DBPath & DBFile, True)
            'Delete Temp
            fInfo.Delete()
            Return True

        Catch ex As System.IO.FileNotFoundException
            ' This catch must stay before the IOException one, since FileNotFoundException derives
            ' from IOException and would otherwise never reach this branch.
            ErrMsg = "หาแฟ้มข้อมูลไม่พบค่ะ กรุณาตรวจสอบด้วยค่ะ"
            MessageBox.Show(ErrMsg, "กระชับและแก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False

        Catch ex As System.IO.IOException
            ' Covers other file errors, such as the copy failing on a full disk, which the message
            ' asks the user to check.
            ErrMsg = "เกิดความผิดพลาดระหว่างจัดการค่ะ กรุณาตรวจสอบว่าฮาร์ดดิสเต็มหรือไม่?"
            MessageBox.Show(ErrMsg, "กระชับและแก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False

        Catch ex As Exception
            ErrMsg = "เกิดความผิดพลาดขณะกระชับและแก้ไขข้อมูลค่ะ กรุณาตรวจสอบและลองใหม่ค่ะ"
            MessageBox.Show(ErrMsg, "กระชับและแก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same steps as the overload above, but both connection strings carry the password, so the
    ''' compacted copy is opened and written with the same password. The last catch also shows the
    ''' exception text.
    ''' </summary>
    Public Function CompactRepairAccessDB(ByVal DBPath As String, ByVal DBFile As String, ByVal DBPassword As String) As Boolean
        Dim ErrMsg As String
        Dim cls As New JRO.JetEngine ' Jet Engine Class
        Dim NewDb As String
        Dim CurrentDB As String

        Try
            Application.DoEvents()
            If DBConnection.State = ConnectionState.Open Then DBConnection.Close()
            CurrentDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & DBPath & DBFile & ";Jet OLEDB:Database Password = " & DBPassword
            NewDb = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & DBPath & "Temp.FMD;Jet OLEDB:Engine Type = 5;Jet OLEDB:Database Password = " & DBPassword
            cls.CompactDatabase(CurrentDB, NewDb)

            'ย้ายการเปลี่ยนชื่อก่อนลบเพราะมีโอกาสเกิดการไม่รับรู้ข้อมูลถ้าไม่ปิดฐานข้อมูลอาจทำให้เสียหายได้
            Dim fInfo As New System.IO.FileInfo(DBPath & "Temp.FMD")
            fInfo.CopyTo(DBPath & DBFile, True)
            'Delete Temp
            fInfo.Delete()
            Return True

        Catch ex As System.IO.FileNotFoundException
            ErrMsg = "หาแฟ้มข้อมูลไม่พบค่ะ กรุณาตรวจสอบด้วยค่ะ"
            MessageBox.Show(ErrMsg, "กระชับและแก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False

        Catch ex As System.IO.IOException
            ErrMsg = "เกิดความผิดพลาดระหว่างจัดการค่ะ กรุณาตรวจสอบว่าฮาร์ดดิสเต็มหรือไม่?"
            MessageBox.Show(ErrMsg, "กระชับและแก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False

        Catch ex As Exception
            ErrMsg = "เกิดความผิดพลาดขณะกระชับและแก้ไขข้อมูลค่ะ เนื่องจาก " & ex.Message
            MessageBox.Show(ErrMsg, "กระชับและแก้ไขข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the connection if it is not closed, then points it at SrcFile without opening it.
    ''' When the file is missing it only shows a message and keeps the old connection string, which
    ''' is why BackUp and Restore check File.Exists again before opening.
    ''' </summary>
    Public Sub Connection()

        If Not DBConnection.State = ConnectionState.Closed Then
            DBConnection.Close()
        End If

        If Not System.IO.File.Exists(SrcFile) Then
            MessageBox.Show("ไม่พบไฟล์ข้อมูล")
            Exit Sub
        End If

        ConnString = "Provider=Microsoft.Jet.OLEDB.4.0" & _
                ";Data Source=" & SrcFile & _
                ";Persist Security Info=False"
        DBConnection.ConnectionString = ConnString
    End Sub

    ''' <summary>
    ''' Entry point for a backup: prepares and opens the connection, then TableBackup dumps every
    ''' user table.
    ''' </summary>
    Public Sub BackUp(Optional ByVal Encrypted As Boolean = False)
        Encrypting = Encrypted  'เก็บว่าให้เข้ารหัสหรือไม่
        Call Connection()
        ' Connection reports no failure, so the check is repeated to avoid opening with a stale or
        ' empty connection string.
        If Not System.IO.File.Exists(SrcFile) Then Exit Sub
        DBConnection.Open()
        Call TableBackup()
    End Sub
    Private Sub TableBackup()
        ' If the destination folder is missing, the connection opened by BackUp is closed and
        ' nothing is written.
        If Not System.IO.Directory.Exists(DestFile) Then
            MessageBox.Show("ไม่สามารถเข้าถึงไฟล์ข้อมูลได้ค่ะ")
            DBConnection.Close()
            Exit Sub
        End If
        Dir = DestFile & "\Backup\" & Now.Month & "-" & Now.Day & "-" & Now.Year
        If Not System.IO.Directory.Exists(Dir) Then
            System.IO.Directory.CreateDirectory(Dir)
        End If

        Dim TblSchema As New OleDbSchemaGuid
        Dim DBSchemaTbl As New DataTable
        ' The restriction array filters on the fourth column, TABLE_TYPE. Only user tables come
        ' back, not system tables or views; the loop's TABLE_TYPE test repeats the same filter.
        DBSchemaTbl = DBConnection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

        ' Clear removes every row but keeps existing table schemas, so the set holds only this
        ' run's rows.
        DBDataSet.Clear()       'Refresh at first
        ' Backup ข้อมูลทั้งหมดของเก่าไว้ก่อน
        Dim DBTableRow As DataRow
        Dim Table As String
        Dim Selection As String
        For Each DBTableRow In DBSchemaTbl.Rows
            If DBTableRow.Item("TABLE_TYPE") = "TABLE" Then
                Table = DBTableRow.Item("TABLE_NAME")
                Selection = "Select * from " & Table
                DBDataAdapter.SelectCommand = New OleDbCommand(Selection, DBConnection)
                DBCommandBuilder = New OleDbCommandBuilder(DBDataAdapter)
                Try
                    ' Fill creates or fills a DataTable named after the source table. When the
                    ' connection is closed, Fill opens and closes it itself, so the Close in
                    ' Finally does not stop later tables from loading.
                    DBDataAdapter.Fill(DBDataSet, Table)
                Catch ex As System.Exception
                    MessageBox.Show(ex.Message)
                Finally
                    DBCommandBuilder.Dispose()
                    DBDataAdapter.Dispose()
                    DBConnection.Close()
                End Try
            End If
        Next

        Try
            ' The XML holds the rows and the XSD the schema. Restore reads the XSD first so column
            ' types survive the round trip.
            DBDataSet.WriteXml(Dir & "\BackUp.xml")
            DBDataSet.WriteXmlSchema(Dir & "\BackUp.xsd")
            ' Shell waits for gzip to exit. -r compresses each file in the folder in place, -q
            ' silences it and -f overwrites, leaving .gz files; that is why Restore decompresses
            ' first. Any exception in this block shows the missing-file message.
            Shell("""..\\gzip.exe"" -rqf """ & Dir & """", AppWinStyle.MinimizedFocus, True) 'ทำ Zip ด้วยรหัส UTF-8
        Catch ex As System.Exception
            MessageBox.Show("ไฟล์สำคัญขาดหายไป กรุณาตรวจสอบค่ะ", "ข้อขัดข้อง", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Decompresses the dated folder, empties each user table and inserts the backup rows into it,
    ''' then recompresses the folder. Only the month, day and year of dat pick the folder.
    ''' </summary>
    Public Sub Restore(ByVal dat As Date, Optional ByVal Encrypted As Boolean = False, Optional ByVal key As String = "")
        Try
            ' -d decompresses the .gz files in place. If the launch throws, the restore stops
            ' before touching the database.
            Shell("""..\\gzip.exe"" -drqf """ & DestFile & "\Backup\" & dat.Month & "-" & dat.Day & "-" & dat.Year & """", AppWinStyle.MinimizedFocus, True)
        Catch ex As Exception
            MessageBox.Show("ไม่พบโฟลเดอร์ของไฟล์สำรอง " & CStr(dat) & " ในโฟลเดอร์ " & DestFile)
            Exit Sub
        End Try

        ' Must build the same unpadded month-day-year name that TableBackup used.
        Dir = DestFile & "\Backup\" & dat.Month & "-" & dat.Day & "-" & dat.Year

        Call Me.Connection()
        If Not System.IO.File.Exists(SrcFile) Then Exit Sub
        DBConnection.Open()

        Dim TblSchema As New OleDbSchemaGuid
        Dim DBSchemaTbl As New DataTable
        DBSchemaTbl = DBConnection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})

        Dim DBTableRow As DataRow
        Dim Table As String
        Dim Selection As String
        Dim CmdBuilder As OleDbCommandBuilder

        ' Reading the schema first fixes table names and column types; ReadXml alone would infer
        ' string columns.
        DBNewDS.ReadXmlSchema(Dir & "/BackUp.xsd")
        DBNewDS.ReadXml(Dir & "/BackUp.xml")

        DBDataSet.Clear()
        ' Rows loaded by ReadXml are in the Added state, and Merge keeps that state, so Update
        ' below sends them as INSERTs.
        DBDataSet.Merge(DBNewDS, True)
        ' Each live table is matched by name to a DataTable in DBDataSet. If the backup lacks it,
        ' Update throws, the message is shown and the loop moves on.
        For Each DBTableRow In DBSchemaTbl.Rows
            If DBTableRow.Item("TABLE_TYPE") = "TABLE" Then
                Table = DBTableRow.Item("TABLE_NAME")
                Selection = "Select * from " & Table
                DBDataAdapter.SelectCommand = New OleDbCommand(Selection, DBConnection)
                Try
                    ' Only Added rows are sent, so only the builder's INSERT command is used, and
                    ' that needs no primary key.
                    CmdBuilder = New OleDbCommandBuilder(DBDataAdapter)
                    ' The backup's rows replace the table's, so the rows there now go first.
                    If DBConnection.State <> ConnectionState.Open Then DBConnection.Open()
                    ' Finally closes the connection after each table, and ExecuteNonQuery, unlike
                    ' Fill, needs it open, so it is reopened on every pass before the DELETE.
                    Call New OleDbCommand("DELETE * FROM " & Table, DBConnection).ExecuteNonQuery()
                    DBDataAdapter.Update(DBDataSet, Table)
                Catch ex As System.Exception
                    MessageBox.Show(ex.Message & ".source=" & ex.Source & "in table" & Table)
                Finally
                    DBDataAdapter.Dispose()
                    DBConnection.Close()
                End Try
            End If
        Next
        Try
            ' Compresses the folder again so it is left in the state TableBackup produced.
            Shell("""..\\gzip.exe"" -rqf """ & DestFile & "\Backup\" & dat.Month & "-" & dat.Day & "-" & dat.Year & """", AppWinStyle.MinimizedFocus, True)
        Catch ex As Exception
            MessageBox.Show("ไม่พบโฟลเดอร์ของไฟล์สำรอง " & CStr(dat) & " ในโฟลเดอร์ " & DestFile)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Shared converters from a database value to a plain type. DBNull, Nothing or String.Empty
    ''' give the fallback. Trim turns "  ab " into "ab", and an all-space value gives "" rather than
    ''' the fallback.
    ''' </summary>
    Public Shared Function Null_String(ByVal arg As Object, Optional ByVal ReturnIfEmpty As String = "") As String
        'Helper function for all class
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return ReturnIfEmpty
        Else
            Try 'อาจจะ convert ไม่ได้
                Return (Convert.ToString(arg).Trim)
            Catch
                Return ReturnIfEmpty
            End Try
        End If
    End Function

    ''' <summary>
    ''' CInt rounds half to even, so 2.5 gives 2 and 3.5 gives 4. Text that is not numeric, or a
    ''' value out of range, gives ReturnIfEmpty, which defaults to -1 and cannot be told apart from
    ''' a stored -1.
    ''' </summary>
    Public Shared Function Null_Integer(ByVal arg As Object, Optional ByVal ReturnIfEmpty As Integer = -1) As Integer
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return ReturnIfEmpty
        Else
            Try
                Return CInt(arg)
            Catch
                Return ReturnIfEmpty
            End Try
        End If
    End Function

    ''' <summary>
    ''' Same pattern as Null_Integer using CLng, with a default fallback of -1.
    ''' </summary>
    Public Shared Function Null_Long(ByVal arg As Object, Optional ByVal ReturnIfEmpty As Long = -1) As Long
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return ReturnIfEmpty
        Else
            Try
                Return CLng(arg)
            Catch
                Return ReturnIfEmpty
            End Try
        End If
    End Function

    ''' <summary>
    ''' Same pattern using CDbl; for example "abc" gives -1 unless another fallback is passed.
    ''' </summary>
    Public Shared Function Null_Double(ByVal arg As Object, Optional ByVal ReturnIfEmpty As Double = -1) As Double
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return ReturnIfEmpty
        Else
            Try
                Return CDbl(arg)
            Catch
                Return ReturnIfEmpty
            End Try
        End If
    End Function

    ''' <summary>
    ''' Same pattern using CSng, with a default fallback of -1.
    ''' </summary>
    Public Shared Function Null_Single(ByVal arg As Object, Optional ByVal ReturnIfEmpty As Single = -1) As Single
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return ReturnIfEmpty
        Else
            Try
                Return CSng(arg)
            Catch
                Return ReturnIfEmpty
            End Try
        End If
    End Function

    ''' <summary>
    ''' Has no fallback parameter: empty or unconvertible input gives False. CBool maps 0 to False,
    ''' any other number to True, and parses "True" or "False" text.
    ''' </summary>
    Public Shared Function Null_Boolean(ByVal arg As Object) As Boolean
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return False
        Else
            Try
                Return CBool(arg)
            Catch
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' Empty or unparsable input gives today's date at midnight, so a missing date looks the same
    ''' as today.
    ''' </summary>
    Public Shared Function Null_Date(ByVal arg As Object) As Date
        If arg Is Convert.DBNull OrElse arg Is Nothing OrElse arg Is String.Empty Then
            Return Now.Date
        Else
            Try
                Return CDate(arg)
            Catch
                Return Now.Date
            End Try
        End If
    End Function

    ''' <summary>
    ''' Returns SelField of the first row matching Condition as a trimmed string, or Nothing when no
    ''' row matches or on error. Condition is inserted verbatim: Table "Staff" with "ID = 5" runs
    ''' SELECT * FROM Staff WHERE ID = 5. It uses its own local connection built from strConn, not
    ''' the SrcFile connection.
    ''' </summary>
    Public Function DataLookUp(ByVal Table As String, ByVal SelField As String, ByVal Condition As String) As String
        Dim DBConnection As New OleDbConnection
        Dim DBCommand As New OleDbCommand
        Dim DBDataReader As OleDbDataReader
        Dim Result As String
        Dim SqlCmd As String

        SqlCmd = "SELECT * FROM " & Table & " WHERE " & Condition
        With DBConnection
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        Try
            With DBCommand
                .CommandType = CommandType.Text
                .CommandText = SqlCmd
                .Connection = DBConnection
                DBDataReader = .ExecuteReader
            End With
            ' Read moves to the first row. HasRows then says whether one exists, so Item is read
            ' only when a row is current.
            DBDataReader.Read()
            If DBDataReader.HasRows = False Then
                'ไม่พบข้อมูล
                Result = Nothing
            Else
                ' A DBNull field gives "", which differs from the Nothing returned when no row
                ' matches.
                Result = DBUtil.Null_String(DBDataReader.Item(SelField))
            End If
            DBConnection.Close()
            DBCommand.Dispose()
            DBDataReader.Close()
            Return Result
        Catch ex As Exception
            MessageBox.Show("ไม่สามารถค้นหาข้อมูลได้ค่ะ เนื่องจาก " & ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The reader is Nothing when ExecuteReader itself threw.
            If Not DBDataReader Is Nothing Then DBDataReader.Close()
            DBConnection.Close()
        End Try
        ' Reached only after the catch, so every error path returns Nothing.
        Return Nothing
    End Function
End Class
