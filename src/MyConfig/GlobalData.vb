' Holds application-wide shared state: session values about the logged-in user and branch, service
' endpoints derived from two root addresses, and fixed option lists. Everything is Shared, so one
' copy exists per process and any assignment is seen by all readers. Endpoint fields are computed
' once, in declaration order, when the class is first used, so later changes to the roots do not
' flow into them.
Namespace MyConfig
Public Class GLobalData
    Public Shared Property DSI_DEBUG As Boolean = False
    ''' <summary>
    ''' These session fields start as Nothing, or 0 for uid, until assigned, and nothing in this
    ''' class resets them.
    ''' </summary>
    Public Shared username As String
    Public Shared uid As Integer
    Public Shared logintime As String
    ''' <summary>
    ''' Every name in this list is a String, because the As clause applies to all of them.
    ''' </summary>
    Public Shared company, status, branch, branch_address, rank As String
    Public Shared cid, bid As String
    Public Shared share_price, available_share As String
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Public Shared gst_percentage As Decimal

    ''' <summary>
    ''' Declared without an As clause, so these properties are typed Object.
    ''' </summary>
    Public Shared Property COMPANY_URI = "https://vendor.example"
    Public Shared Property APP_ROOT = "https://banks.vendor.example"

    Public Shared Property APP_VER = "1.2.6"
    ''' <summary>
    ''' Concatenated once at initialization, so assigning APP_VER later leaves this name unchanged.
    ''' </summary>
    Public Shared Property APP_NAME = "Dramelix Banking Software v" + APP_VER

    ''' <summary>
    ''' Reads APP_ROOT at initialization, which works only because APP_ROOT is declared above; to
    ''' point at another server, set APP_API itself rather than APP_ROOT.
    ''' </summary>
    Private Shared _APP_API As String = APP_ROOT + "/api"
    Public Shared Property APP_API() As String
        Get
            Return _APP_API
        End Get
        Set(ByVal value As String)
            _APP_API = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike APP_API, this value ends with a slash.
    ''' </summary>
    Private Shared _APP_BACKUP_API As String = APP_ROOT + "/api/backup/"
    Public Shared Property APP_BACKUP_API() As String
        Get
            Return _APP_BACKUP_API
        End Get
        Set(ByVal value As String)
            _APP_BACKUP_API = value
        End Set
    End Property

    Private Shared _APP_PDF_API As String = APP_ROOT + "/api/pdf/export.php"
    Public Shared Property APP_PDF_API() As String
        Get
            Return _APP_PDF_API
        End Get
        Set(ByVal value As String)
            _APP_PDF_API = value
        End Set
    End Property

    Private Shared _APP_IMGS As String = APP_ROOT + "/img/"
    Public Shared Property APP_IMGS() As String
        Get
            Return _APP_IMGS
        End Get
        Set(ByVal value As String)
            _APP_IMGS = value
        End Set
    End Property


    Private Shared _APP_REGISTER As String = APP_ROOT + "/new"
    Public Shared Property APP_REGISTER() As String
        Get
            Return _APP_REGISTER
        End Get
        Set(ByVal value As String)
            _APP_REGISTER = value
        End Set
    End Property

    Private Shared _APP_UPDATE As String = APP_ROOT + "/update"
    Public Shared Property APP_UPDATE() As String
        Get
            Return _APP_UPDATE
        End Get
        Set(ByVal value As String)
            _APP_UPDATE = value
        End Set
    End Property

    ''' <summary>
    ''' Built from COMPANY_URI, not APP_ROOT.
    ''' </summary>
    Private Shared _APP_SUPPORT As String = COMPANY_URI + "/supports"
    Public Shared Property APP_SUPPORT() As String
        Get
            Return _APP_SUPPORT
        End Get
        Set(ByVal value As String)
            _APP_SUPPORT = value
        End Set
    End Property

    ''' <summary>
    ''' These arrays are shared and mutable, so changing an element alters the list for every
    ''' reader.
    ''' </summary>
    Public Shared Property gender = {"Male", "Female", "Trans Gender", "Not Prefer to Say", "Others"}
    Public Shared Property casteCategory = {"SC", "ST", "OBC-A", "OBC-B", "General", "Others"}
    Public Shared Property namePrefix = {"Sri", "Shri", "Kumar", "Kumari", "Mr.", "Ms.", "Mrs.", "Md.", "Others"}
    Public Shared Property maritialStatus = {"Married", "Un-Married", "Others"}
    Public Shared Property payMode = {"Online", "Offline", "Bank Transfer", "Cheque", "Others"}
    Public Shared Property documentProof = {"Aadhar Card", "Voter Card", "Pan Card", "Bank Passbook", "Passport", "Birth Cirtificate", "School Certificate", "Others"}
    Public Shared Property bloodGroup = {"A-", "A+", "B-", "B+", "AB-", "AB+", "O-", "O+", "Others"}
    Public Shared Property relations = {"Father", "Mother", "Wife", "Husband", "Brother", "Sister", "Uncle", "Son", "Daughter", "Others"}
    Public Shared Property ac_access_type = {"Single", "Joint", "Others"}
    Public Shared Property ac_type = {"Savings", "Current", "Fixed Diposit", "Others"}
    Public Shared Property search_by = {"Member Code", "Executive Code"}
    Public Shared Property nominee_type = {"Permanent", "Minor", "Temporary", "Others"}
    Public Shared Property collection_type = {"Daily", "Monthly"}
    Public Shared Property loan_for = {"1Y", "2Y", "3Y", "5Y"}
    Public Shared Property installment_type = {"DRD", "RD", "FD", "MIS"}
End Class
End Namespace
