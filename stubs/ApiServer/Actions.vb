' Stand-in for the API server's action handlers: the core (dispatch and helpers).
' Each area adds its actions in its own file: Partial Public Class Actions, with methods
'   <Action("KEY")> Public Function Name(r As Req) As String   (returns the reply body).
Imports System.Reflection

<AttributeUsage(AttributeTargets.Method, AllowMultiple:=True)>
Public Class ActionAttribute
    Inherits Attribute

    Public ReadOnly Name As String

    Public Sub New(name As String)
        Me.Name = name
    End Sub
End Class

' The request body: a flat JSON object of strings.
Public Class Req
    Public ReadOnly Body As JObject

    Public Sub New(body As JObject)
        Me.Body = If(body, New JObject())
    End Sub

    ' The value as text; "" for a missing or null key.
    Default Public ReadOnly Property Item(key As String) As String
        Get
            Return Store.Text(Body(key))
        End Get
    End Property

    Public ReadOnly Property Keys As IEnumerable(Of String)
        Get
            Return Body.Properties().Select(Function(p) p.Name).ToList()
        End Get
    End Property
End Class

Partial Public Class Actions
    Public ReadOnly Db As Store
    Public ReadOnly Version As String

    Public Sub New(db As Store, version As String)
        Me.Db = db
        Me.Version = version
    End Sub

    ' ---- helpers for the area files ----

    ' A JSON array of copies of the rows holding the named fields (missing ones as ""), all strings;
    ' with no fields, the rows as they are.
    Public Shared Function Arr(rows As IEnumerable(Of JObject), ParamArray fields As String()) As String
        Dim result As New JArray()
        For Each row In rows
            If fields Is Nothing OrElse fields.Length = 0 Then
                result.Add(row.DeepClone())
            Else
                Dim o As New JObject()
                For Each f In fields
                    o(f) = Store.Text(row(f))
                Next
                result.Add(o)
            End If
        Next
        Return result.ToString(Formatting.None)
    End Function

    ' A row's field as text ("" when missing).
    Public Shared Function Field(row As JObject, name As String) As String
        If row Is Nothing Then Return ""
        Return Store.Text(row(name))
    End Function

    ' Rows of the table whose cid equals the request's cid.
    Public Function ByCid(table As String, r As Req) As IEnumerable(Of JObject)
        Dim cid = r("cid")
        Return Db.Rows(table).Where(Function(x) Field(x, "cid") = cid).ToList()
    End Function

    ' The server's date and time stamps.
    Public Shared Function Today() As String
        Return DateTime.Now.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    Public Shared Function Clock() As String
        Return DateTime.Now.ToString("HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ' A new row with the named request fields (as strings, "" when absent) plus cid.
    Public Function NewRow(r As Req, ParamArray fields As String()) As JObject
        Dim o As New JObject()
        For Each f In fields
            o(f) = r(f)
        Next
        o("cid") = r("cid")
        Return o
    End Function

    ' ---- dispatch ----

    Private Shared _map As Dictionary(Of String, MethodInfo)

    ' Every known action key and the method that answers it.
    Public Shared ReadOnly Property Known As Dictionary(Of String, MethodInfo)
        Get
            If _map Is Nothing Then
                Dim m As New Dictionary(Of String, MethodInfo)(StringComparer.Ordinal)
                For Each mi In GetType(Actions).GetMethods(BindingFlags.Public Or BindingFlags.Instance)
                    For Each a As ActionAttribute In mi.GetCustomAttributes(GetType(ActionAttribute), False)
                        If m.ContainsKey(a.Name) Then
                            Console.WriteLine("ApiServer: action " & a.Name & " defined twice (" & m(a.Name).Name & ", " & mi.Name & "); the first is used")
                        Else
                            m(a.Name) = mi
                        End If
                    Next
                Next
                _map = m
            End If
            Return _map
        End Get
    End Property

    ' The action named by the body (a known key whose value is "true"), or Nothing.
    Public Shared Function ActionOf(r As Req) As String
        For Each key In r.Keys
            If r(key) = "true" AndAlso Known.ContainsKey(key) Then Return key
        Next
        Return Nothing
    End Function

    ' Answers one request body. Never throws.
    Public Function Dispatch(r As Req) As String
        Dim action = ActionOf(r)
        If action Is Nothing Then Return "Unknown action"
        Try
            Dim reply = Known(action).Invoke(Me, New Object() {r})
            Return If(reply Is Nothing, "", reply.ToString())
        Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
            Console.WriteLine("ApiServer: " & action & " failed: " & ex.InnerException.ToString())
            Return "Failed: " & ex.InnerException.Message
        Catch ex As Exception
            Console.WriteLine("ApiServer: " & action & " failed: " & ex.ToString())
            Return "Failed: " & ex.Message
        End Try
    End Function
End Class
