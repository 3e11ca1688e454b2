' Stand-in for the API server's database: every table in memory, saved to one JSON file.
Public Class Store
    ' The table names of api-actions.md §1.
    Public Shared ReadOnly TableNames As String() = {
        "companies", "users", "members", "ranks", "branches", "states", "banks", "capital",
        "share_config", "directors", "interests", "accounts", "transactions", "loan_types", "loans",
        "loan_emis", "groups", "group_members", "group_emis", "policies", "policy_txns", "messages",
        "executive_txns", "loan_reports", "business_reports", "investments", "sliders"}

    Public ReadOnly Tables As New Dictionary(Of String, List(Of JObject))
    Public ReadOnly SyncRoot As New Object()
    Public ReadOnly DataFile As String
    Public ReadOnly ImageFolder As String

    Public Sub New(dataFile As String, seedFile As String)
        Me.DataFile = Path.GetFullPath(dataFile)
        ImageFolder = Path.Combine(Path.GetDirectoryName(Me.DataFile), "img")
        Dim source As String = Nothing
        If File.Exists(Me.DataFile) Then
            source = Me.DataFile
        ElseIf Not String.IsNullOrEmpty(seedFile) AndAlso File.Exists(seedFile) Then
            source = seedFile
        End If
        If source IsNot Nothing Then Load(File.ReadAllText(source))
        For Each name In TableNames
            Rows(name)
        Next
    End Sub

    ' Reads {table: [rows]}; every value becomes a string (null becomes "").
    Private Sub Load(json As String)
        Dim reader As New JsonTextReader(New StringReader(json))
        reader.DateParseHandling = DateParseHandling.None
        Dim root As JObject = JObject.Load(reader)
        For Each table As JProperty In root.Properties()
            Dim list As New List(Of JObject)
            For Each item In table.Value.Children(Of JObject)()
                Dim row As New JObject()
                For Each p As JProperty In item.Properties()
                    row(p.Name) = Text(p.Value)
                Next
                list.Add(row)
            Next
            Tables(table.Name) = list
        Next
    End Sub

    ' A JSON value as plain text: "" for null, invariant numbers.
    Public Shared Function Text(token As JToken) As String
        If token Is Nothing OrElse token.Type = JTokenType.Null OrElse token.Type = JTokenType.Undefined Then Return ""
        If TypeOf token Is JValue Then
            Return Convert.ToString(CType(token, JValue).Value, CultureInfo.InvariantCulture)
        End If
        Return token.ToString(Formatting.None)
    End Function

    Public Function Rows(table As String) As List(Of JObject)
        SyncLock SyncRoot
            Dim list As List(Of JObject) = Nothing
            If Not Tables.TryGetValue(table, list) Then
                list = New List(Of JObject)
                Tables(table) = list
            End If
            Return list
        End SyncLock
    End Function

    ' Stores the row with "id" = the next integer of that table, and saves.
    Public Function Insert(table As String, row As JObject) As JObject
        SyncLock SyncRoot
            Dim list = Rows(table)
            Dim last As Integer = 0
            For Each r In list
                Dim n As Integer
                If Integer.TryParse(Text(r("id")), n) AndAlso n > last Then last = n
            Next
            row("id") = (last + 1).ToString(CultureInfo.InvariantCulture)
            list.Add(row)
            Save()
            Return row
        End SyncLock
    End Function

    Public Sub Save()
        SyncLock SyncRoot
            Dim root As New JObject()
            For Each kv In Tables
                root(kv.Key) = New JArray(kv.Value.ToArray())
            Next
            Dim folder = Path.GetDirectoryName(DataFile)
            If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
            Dim temp = DataFile & ".tmp"
            File.WriteAllText(temp, root.ToString(Formatting.Indented))
            If File.Exists(DataFile) Then File.Delete(DataFile)
            File.Move(temp, DataFile)
        End SyncLock
    End Sub

    ' Decodes a Base64 upload (JPEG from the client) into img/ and returns the file name; "" when empty or not Base64.
    Public Function SaveImage(base64 As String) As String
        If String.IsNullOrWhiteSpace(base64) Then Return ""
        Dim data As Byte()
        Try
            Dim s = base64.Trim()
            Dim comma = s.IndexOf(","c)
            If s.StartsWith("data:") AndAlso comma > 0 Then s = s.Substring(comma + 1)
            data = Convert.FromBase64String(s)
        Catch ex As FormatException
            Return ""
        End Try
        If data.Length = 0 Then Return ""
        Dim ext = ".jpg"
        If data.Length > 4 AndAlso data(0) = &H89 AndAlso data(1) = &H50 Then ext = ".png"
        If data.Length > 4 AndAlso data(0) = &H47 AndAlso data(1) = &H49 Then ext = ".gif"
        If data.Length > 4 AndAlso data(0) = &H42 AndAlso data(1) = &H4D Then ext = ".bmp"
        SyncLock SyncRoot
            If Not Directory.Exists(ImageFolder) Then Directory.CreateDirectory(ImageFolder)
            Dim name = "img_" & Guid.NewGuid().ToString("N") & ext
            File.WriteAllBytes(Path.Combine(ImageFolder, name), data)
            Return name
        End SyncLock
    End Function

    ' Full path of a stored image (only the file-name part of name is used).
    Public Function ImagePath(name As String) As String
        Return Path.Combine(ImageFolder, Path.GetFileName(If(name, "")))
    End Function
End Class
