' Stand-in for the bank's HTTP API server: listens on 127.0.0.1 only and routes
' /api (actions and the GET forms), /api/pdf/export.php, /api/backup/ and /img/.
Imports System.Collections.Specialized
Imports System.Text
Imports System.Threading
Imports System.Web

Public Class ApiHost
    Implements IDisposable

    ' A 16x16 white PNG: the placeholder for empty or unknown image names.
    Private Shared ReadOnly Placeholder As Byte() = Convert.FromBase64String(
        "iVBORw0KGgoAAAANSUhEUgAAABAAAAAQCAIAAACQkWg2AAAAFElEQVR42mP4TyJgGNUwqmH4agAAr639H23ooMoAAAAASUVORK5CYII=")

    Private ReadOnly _port As Integer
    Private ReadOnly _store As Store
    Private ReadOnly _actions As Actions
    Private ReadOnly _listener As New HttpListener()
    Private _thread As Thread
    Private _running As Boolean

    Public Sub New(port As Integer, dataFile As String, Optional seedFile As String = Nothing, Optional version As String = "1.2.6")
        _port = port
        If seedFile Is Nothing Then
            seedFile = Path.Combine(Path.GetDirectoryName(GetType(ApiHost).Assembly.Location), "seed.json")
        End If
        _store = New Store(dataFile, seedFile)
        _actions = New Actions(_store, version)
        _listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public ReadOnly Property Store As Store
        Get
            Return _store
        End Get
    End Property

    Public ReadOnly Property Actions As Actions
        Get
            Return _actions
        End Get
    End Property

    Public ReadOnly Property Address As String
        Get
            Return "http://127.0.0.1:" & _port & "/"
        End Get
    End Property

    Public Sub Start()
        If _running Then Return
        _listener.Start()
        _running = True
        _thread = New Thread(AddressOf Listen)
        _thread.IsBackground = True
        _thread.Name = "ApiHost"
        _thread.Start()
    End Sub

    Public Sub [Stop]()
        If Not _running Then Return
        _running = False
        Try
            _listener.Stop()
            _listener.Close()
        Catch
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
    End Sub

    Private Sub Listen()
        While _running
            Dim ctx As HttpListenerContext
            Try
                ctx = _listener.GetContext()
            Catch
                Exit While
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Serve(ctx))
        End While
    End Sub

    ' One request: compute the answer under the Store lock, then write it.
    Private Sub Serve(ctx As HttpListenerContext)
        Dim status = 200
        Dim type = "text/plain; charset=utf-8"
        Dim body As Byte()
        Try
            Dim req = ctx.Request
            Dim path = req.Url.AbsolutePath
            Dim q = HttpUtility.ParseQueryString(req.Url.Query, Encoding.UTF8)
            Dim text As String = Nothing
            body = Nothing
            SyncLock _store.SyncRoot
                If path = "/api" OrElse path = "/api/" Then
                    If req.HttpMethod = "PUT" OrElse req.HttpMethod = "POST" Then
                        Dim raw As String
                        Using sr As New StreamReader(req.InputStream, Encoding.UTF8)
                            raw = sr.ReadToEnd()
                        End Using
                        text = Action(raw)
                    Else
                        text = QueryForm(q)
                    End If
                    If text.StartsWith("[") OrElse text.StartsWith("{") Then type = "application/json; charset=utf-8"
                ElseIf path = "/api/pdf/export.php" Then
                    text = Print(q)
                ElseIf path = "/api/backup" OrElse path = "/api/backup/" Then
                    text = Backup(q("cid"))
                    type = "application/json; charset=utf-8"
                ElseIf path.StartsWith("/img/") Then
                    body = Image(Uri.UnescapeDataString(path.Substring(5)), type)
                Else
                    status = 404
                    text = "Not found"
                End If
            End SyncLock
            If body Is Nothing Then body = Encoding.UTF8.GetBytes(If(text, ""))
        Catch ex As Exception
            Console.WriteLine("ApiServer: " & ex.ToString())
            body = Encoding.UTF8.GetBytes("Failed: " & ex.Message)
        End Try
        Try
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = type
            ctx.Response.ContentLength64 = body.Length
            ctx.Response.OutputStream.Write(body, 0, body.Length)
            ctx.Response.OutputStream.Close()
        Catch ex As Exception
            Console.WriteLine("ApiServer: could not answer: " & ex.Message)
        End Try
    End Sub

    ' PUT/POST body → action (§0.2).
    Private Function Action(raw As String) As String
        Dim obj As JObject
        Try
            Dim reader As New JsonTextReader(New StringReader(raw))
            reader.DateParseHandling = DateParseHandling.None
            obj = TryCast(JToken.ReadFrom(reader), JObject)
        Catch ex As Exception
            Return "Failed: the body is not JSON"
        End Try
        If obj Is Nothing Then Return "Failed: the body is not a JSON object"
        ' §3.1: the login carries its email and password in the body, never in the URL.
        If obj.Value(Of String)("login") = "true" Then Return Login(If(obj.Value(Of String)("email"), ""), If(obj.Value(Of String)("password"), ""))
        Return _actions.Dispatch(New Req(obj))
    End Function

    ' The GET forms of §3.
    Private Function QueryForm(q As NameValueCollection) As String
        If q("version") = "true" Then Return _actions.Version
        If q("getuinfo") = "true" Then Return UserInfo(If(q("uid"), ""))
        Return "Unknown action"
    End Function

    ' §3.1: an Active user whose email and password match.
    Private Function Login(email As String, password As String) As String
        Dim user = _store.Rows("users").FirstOrDefault(Function(u) _
            String.Equals(Actions.Field(u, "email"), email.Trim(), StringComparison.OrdinalIgnoreCase) AndAlso
            Actions.Field(u, "password") = password AndAlso Actions.Field(u, "status") = "Active")
        If user Is Nothing OrElse email.Trim() = "" Then Return "Failed"
        Dim cid = Actions.Field(user, "cid")
        Dim now = Actions.Today() & " " & Actions.Clock()
        user("last_login") = now
        user("logintime") = now
        _store.Save()
        Dim company = _store.Rows("companies").FirstOrDefault(Function(c) Actions.Field(c, "id") = cid)
        Dim gst As Decimal
        Dim rate = If(Decimal.TryParse(Actions.Field(company, "gst_percentage"), NumberStyles.Number, CultureInfo.InvariantCulture, gst),
                      gst.ToString(CultureInfo.InvariantCulture), "0")
        Dim o As New JObject()
        o("id") = Actions.Field(user, "id")
        o("name") = Actions.Field(user, "name")
        o("status") = Actions.Field(user, "status")
        o("login") = "Success"
        o("logintime") = now
        o("branch") = Actions.Field(user, "branch")
        o("bank") = Actions.Field(company, "name")
        o("rank") = Actions.Field(user, "rank")
        o("cid") = cid
        o("gst") = rate
        Return New JArray(o).ToString(Formatting.None)
    End Function

    ' §3.3: the user, then the share figures of its company.
    Private Function UserInfo(uid As String) As String
        Dim user = _store.Rows("users").FirstOrDefault(Function(x) Actions.Field(x, "id") = uid)
        If user Is Nothing OrElse uid = "" Then Return "Failed"
        Dim cid = Actions.Field(user, "cid")
        Dim share = _store.Rows("share_config").FirstOrDefault(Function(x) Actions.Field(x, "cid") = cid)
        Dim u As New JObject()
        u("id") = Actions.Field(user, "id")
        u("name") = Actions.Field(user, "name")
        u("status") = Actions.Field(user, "status")
        u("login") = "Success"
        Dim s As New JObject()
        s("share_price") = If(share Is Nothing, "1", Actions.Field(share, "share_price"))
        s("available_share") = If(share Is Nothing, "0", Actions.Field(share, "available_share"))
        Return New JArray(u, s).ToString(Formatting.None)
    End Function

    ' The print stand-in (§2 export.php): the matching rows as "name: value" lines.
    Private Function Print(q As NameValueCollection) As String
        Dim tableName = If(q("table"), "")
        Dim cid = If(q("cid"), "")
        Dim kind = If(q("type"), "")
        Dim value = If(q("value"), "")
        Dim printName = If(q("print"), "")
        Dim table = tableName
        Select Case tableName
            Case "policy_entry" : table = "policies"
            Case "policy_transactions" : table = "policy_txns"
        End Select
        ' AccountTransactions' money receipt names the members table with a transaction's id.
        If printName = "MONEY_RECEIPT" Then table = "transactions"
        Dim sb As New StringBuilder()
        sb.AppendLine(If(printName = "", tableName.ToUpperInvariant(), printName))
        Dim company = _store.Rows("companies").FirstOrDefault(Function(c) Actions.Field(c, "id") = cid)
        If company IsNot Nothing Then sb.AppendLine(Actions.Field(company, "name"))
        sb.AppendLine()
        Dim column = If(kind = "passbook", "acc_no", If(kind = "", "id", kind))
        Dim found = 0
        If _store.Tables.ContainsKey(table) Then
            For Each row In _store.Rows(table)
                If Actions.Field(row, "cid") <> cid Then Continue For
                ' POLICY_TXN prints the renewals of a policy: the value is the policy's id, kept as policy_ref.
                Dim hit = If(table = "policy_txns" AndAlso column = "id", Actions.Field(row, "policy_ref"), Actions.Field(row, column)) = value
                If Not hit Then Continue For
                found += 1
                For Each p In row.Properties()
                    sb.AppendLine(p.Name & ": " & Store.Text(p.Value))
                Next
                sb.AppendLine()
            Next
        End If
        If found = 0 Then sb.AppendLine("Nothing matched: " & tableName & " " & kind & " = " & value)
        Return sb.ToString()
    End Function

    ' /api/backup/?cid= : the company's rows of every table.
    Private Function Backup(cid As String) As String
        cid = If(cid, "")
        Dim root As New JObject()
        For Each kv In _store.Tables
            Dim arr As New JArray()
            For Each row In kv.Value
                If Actions.Field(row, "cid") = cid OrElse (kv.Key = "companies" AndAlso Actions.Field(row, "id") = cid) Then
                    arr.Add(row.DeepClone())
                End If
            Next
            root(kv.Key) = arr
        Next
        Return root.ToString(Formatting.Indented)
    End Function

    ' /img/<name>: the stored file, else the placeholder PNG.
    Private Function Image(name As String, ByRef type As String) As Byte()
        type = "image/png"
        If name <> "" Then
            Dim file = _store.ImagePath(name)
            If IO.File.Exists(file) AndAlso New IO.FileInfo(file).Length > 0 Then
                Select Case IO.Path.GetExtension(file).ToLowerInvariant()
                    Case ".jpg", ".jpeg" : type = "image/jpeg"
                    Case ".gif" : type = "image/gif"
                    Case ".bmp" : type = "image/bmp"
                End Select
                Return IO.File.ReadAllBytes(file)
            End If
        End If
        Return Placeholder
    End Function
End Class
