' Stand-in for Microsoft SQL Server (instance SQLANALYSIS) and its SQL Browser service.
' Answers the browser query on UDP 1434 with the TCP port, speaks the part of TDS that Mono's
' System.Data.SqlClient uses (see TdsSession.vb) and hands every statement to SQLite through
' Mono.Data.Sqlite after rewriting the T-SQL forms the program uses (see TSql.vb).
' Arguments: --listen ADDR (127.0.0.1)  --port N (14330)  --data DIR (data folder beside the exe)
'            --db DIR (RiskAnalysis/db found above the exe)  --root DIR (folder holding "C:" of "C:\..." paths, the working folder)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    ''' <summary>
    ''' Reads its arguments in pairs and, without --db, walks up from the exe folder to the first
    ''' one holding RiskAnalysis/db. It then opens the Database, building it from schema.sql and, if
    ''' present, master.sql when the file is new. It starts the browser thread and accepts TCP
    ''' clients forever, giving each a TdsSession on its own background thread. Database keeps one
    ''' open SqliteConnection in Conn, which Restore closes and reopens around its file copy.
    ''' </summary>
    Public Module Program
        Public ListenAddress As String = "127.0.0.1"
        Public Port As Integer = 14330
        Public DriveRoot As String = Environment.CurrentDirectory
        Public Db As Database

        Public Function Main(ByVal args() As String) As Integer
            Dim exeDir As String = AppDomain.CurrentDomain.BaseDirectory
            Dim dataDir As String = Path.Combine(exeDir, "data")
            Dim scriptDir As String = Nothing
            For i As Integer = 0 To args.Length - 2 Step 2
                Select Case args(i).ToLowerInvariant()
                    Case "--listen" : ListenAddress = args(i + 1)
                    Case "--port" : Port = CInt(args(i + 1))
                    Case "--data" : dataDir = args(i + 1)
                    Case "--db" : scriptDir = args(i + 1)
                    Case "--root" : DriveRoot = args(i + 1)
                End Select
            Next
            If scriptDir Is Nothing Then
                Dim d As New DirectoryInfo(exeDir)
                While d IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(d.FullName, "RiskAnalysis", "db"))
                    d = d.Parent
                End While
                If d IsNot Nothing Then scriptDir = Path.Combine(d.FullName, "RiskAnalysis", "db")
            End If

            Db = New Database(Path.Combine(dataDir, "RiskAnalysis.db"), scriptDir)
            Db.Open()

            Dim browser As New Thread(AddressOf RunBrowser)
            browser.IsBackground = True
            browser.Start()

            Dim listener As New TcpListener(IPAddress.Parse(ListenAddress), Port)
            listener.Start()
            Console.WriteLine("SqlServer stand-in ready on " & ListenAddress & ":" & Port)
            Console.Out.Flush()
            Do
                Dim session As New TdsSession(listener.AcceptTcpClient())
                Dim t As New Thread(AddressOf session.Run)
                t.IsBackground = True
                t.Start()
            Loop
        End Function

        ''' <summary>SQL Browser: any request (0x02/0x03/0x04 + instance) gets the instance and its TCP port.</summary>
        Private Sub RunBrowser()
            Dim udp As New UdpClient(New IPEndPoint(IPAddress.Parse(ListenAddress), 1434))
            Dim text As Byte() = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & _
                ";InstanceName;SQLANALYSIS;IsClustered;No;Version;11.0.2100.60;tcp;" & Port & ";;")
            Dim answer(text.Length + 2) As Byte
            answer(0) = 5
            answer(1) = CByte(text.Length And &HFF)
            answer(2) = CByte(text.Length >> 8)
            Array.Copy(text, 0, answer, 3, text.Length)
            Do
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                Dim req As Byte() = udp.Receive(from)
                If req.Length > 0 AndAlso req(0) >= 2 AndAlso req(0) <= 4 Then udp.Send(answer, answer.Length, from)
            Loop
        End Sub

        ''' <summary>"C:\dir\f.bak" becomes DriveRoot/C:/dir/f.bak, where Mono under MONO_IOMAP puts the
        ''' program's own files when its working folder is DriveRoot; backslashes become slashes.</summary>
        Public Function MapPath(ByVal p As String) As String
            p = p.Trim().Replace("\"c, "/"c)
            If p.Length >= 2 AndAlso Char.IsLetter(p(0)) AndAlso p(1) = ":"c Then p = Path.Combine(DriveRoot, p)
            Return p
        End Function
    End Module

    ''' <summary>The one SQLite database all sessions share (calls are serialized on Lock).</summary>
    Public Class Database
        Public ReadOnly FilePath As String
        Public ReadOnly ScriptFolder As String
        Public ReadOnly Lock As New Object
        Public Conn As SqliteConnection
        ''' <summary>Declared type of each column name in the schema (names declared with two types are left out).</summary>
        Public ReadOnly ColumnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal vstrFile As String, ByVal vstrScripts As String)
            FilePath = vstrFile
            ScriptFolder = vstrScripts
        End Sub

        Public Sub Open()
            SqliteFunction.RegisterFunction(GetType(MsDateTimeFunction))
            SqliteFunction.RegisterFunction(GetType(MsFormatFunction))
            SqliteFunction.RegisterFunction(GetType(ChgTaniKingakuFunction))
            Dim isNew As Boolean = Not File.Exists(FilePath)
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(FilePath)))
            Conn = New SqliteConnection("Data Source=" & FilePath)
            Conn.Open()
            If isNew Then Create()
            Dim clash As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Using cmd As SqliteCommand = Conn.CreateCommand()
                cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'"
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        Dim name As String = r.GetString(0)
                        Dim type As String = r.GetString(1).ToUpperInvariant().Replace(" ", "")
                        If ColumnTypes.ContainsKey(name) AndAlso ColumnTypes(name) <> type Then clash.Add(name)
                        ColumnTypes(name) = type
                    End While
                End Using
            End Using
            For Each name As String In clash
                ColumnTypes.Remove(name)
            Next
        End Sub

        Private Sub Create()
            Try
                Using tr As SqliteTransaction = Conn.BeginTransaction()
                    For Each name As String In New String() {"schema.sql", "master.sql"}
                        Dim f As String = Path.Combine(ScriptFolder, name)
                        If name = "master.sql" AndAlso Not File.Exists(f) Then Continue For
                        Using cmd As SqliteCommand = Conn.CreateCommand()
                            cmd.CommandText = File.ReadAllText(f)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    tr.Commit()
                End Using
            Catch
                Conn.Close()
                File.Delete(FilePath)
                Throw
            End Try
        End Sub

        ''' <summary>Runs SQL that returns nothing; errors are ignored when vblnQuiet.</summary>
        Public Sub Exec(ByVal vstrSql As String, Optional ByVal vblnQuiet As Boolean = False)
            Try
                Using cmd As SqliteCommand = Conn.CreateCommand()
                    cmd.CommandText = vstrSql
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                If Not vblnQuiet Then Throw
            End Try
        End Sub

        Public Function ProcedureText(ByVal vstrName As String) As String
            Dim f As String = Path.Combine(ScriptFolder, "procedures", vstrName & ".sql")
            If Not File.Exists(f) Then Return Nothing
            Return File.ReadAllText(f)
        End Function

        Public Sub Backup(ByVal vstrTarget As String)
            Dim target As String = MapPath(vstrTarget)
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(target)))
            ' Copies the SQLite file itself, unlike SQL Server BACKUP, which writes a backup set.
            File.Copy(FilePath, target, True)
        End Sub

        Public Sub Restore(ByVal vstrSource As String)
            Dim source As String = MapPath(vstrSource)
            If Not File.Exists(source) Then Throw New FileNotFoundException("Cannot open backup device '" & vstrSource & "'.")
            Conn.Close()
            Try
                ' Copies the file as it stands, unlike SQL Server RESTORE, which reads a backup
                ' set.
                File.Copy(source, FilePath, True)
            Finally
                Conn.Open()
            End Try
        End Sub
    End Class

End Namespace
