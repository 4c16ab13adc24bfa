Imports System.Resources

''' <summary>
''' The signed-in state that the screens read bare (User, Permission, clsSetting, WorkPeriod_Id ...),
''' loaded by SignIn.
''' </summary>
Public Module Helper

    ''' <summary>
    ''' The values are the integers stored for an invoice's status. Invoice.SetDefaults starts at 0,
    ''' which is none of them.
    ''' </summary>
    Public Enum InvStatus
        Cash = 1
        Visa = 2
        Hold = 3
    End Enum

    ''' <summary>
    ''' No values are given, so Payment is 0 and Receipt is 1.
    ''' </summary>
    Public Enum ScreenJVName
        Payment
        Receipt
    End Enum

    ''' <summary>
    ''' Nothing until SignIn runs. The entity classes read User.UserName on each save, so they need
    ''' SignIn first.
    ''' </summary>
    Public User As Users
    Public Permission As Permissions
    Public clsSetting As Setting
    Public dtSetting As DataTable
    Public clsCurrency As List(Of Currency)
    Public clsPOSStation As POSStation
    Public clsInvoiceType As List(Of InvoiceType)
    ''' <summary>
    ''' "" means the user has no open work period. Invoice.SetDefaults turns "" into a null
    ''' WorkPeriod_Id, and anything else is parsed as a Guid.
    ''' </summary>
    Public WorkPeriod_Id As String = ""
    Public DatabaseName As String = ""
    ''' <summary>
    ''' Set once, when the module starts. It is written into the ComputerName column of each save
    ''' and soft delete.
    ''' </summary>
    Public ComputerName As String = Environment.MachineName
    Public Resource As ResourceManager
    Public blnReturnFromPOS As Boolean
    Public MsgBox As New frmMsg
    Public MsgBoxQ As New frmMsgQ

    ''' <summary>
    ''' True while the signed-in user has an open work period; the main window's POS tile follows it.
    ''' </summary>
    Public Property EnablePOS As Boolean
        Get
            ' Reads the button itself, so this needs MainApp and its btnPOS to exist.
            Return MainApp.btnPOS.Enabled
        End Get
        Set(ByVal value As Boolean)
            MainApp.btnPOS.Enabled = value
        End Set
    End Property

    Public Function IsDBNullOrEmptyString(ByVal Obj As Object) As Boolean
        Return Spark.Core.Helper.IsDBNullOrEmptyString(Obj)
    End Function

    ''' <summary>
    ''' Loads the user, the preferences, the permissions of the user's group, the settings, the
    ''' currencies, this station, its invoice types and the user's open work period.
    ''' </summary>
    Public Sub SignIn(ByVal User_id As String)
        ' New Guid throws a FormatException when User_id is not a Guid string.
        Dim UserID As New SqlClient.SqlParameter("@id", New Guid(User_id))
        ' Takes row 0 with no check, so an unknown or soft-deleted user makes this throw.
        User = Spark.Core.Helper.DataTableToList(Of Users)(Fuctions.GetAllWithoutDeleted("tblUsers", "User_id = @id", "", UserID))(0)
        Dim drPreferences As DataRow = Spark.Core.DL.User.GetUserPreferences(User_id)
        If drPreferences IsNot Nothing Then
            ' Only the preference fields are copied. The user's id, name and group come from the
            ' tblUsers row.
            Dim Preferences As Users = Spark.Core.Helper.DataTableToList(Of Users)(drPreferences.Table)(0)
            User.Language = Preferences.Language
            User.DefaultPOSQty = Preferences.DefaultPOSQty
            User.DecDigitCurr1 = Preferences.DecDigitCurr1
            User.TotalDecDigitCurr1 = Preferences.TotalDecDigitCurr1
            User.TotalDecDigitCurr2 = Preferences.TotalDecDigitCurr2
            User.QtyDecDigit = Preferences.QtyDecDigit
        End If
        ' "" is sent when the user has no group.
        Dim GroupID As New SqlClient.SqlParameter("@id", If(Spark.Core.DL.User.GetGroupIDByUserID(User_id), ""))
        Permission = Spark.Core.Helper.DataTableToList(Of Permissions)(Fuctions.GetAllWithoutDeleted("tblPermissions", "Usergroup_id = @id", "", GroupID)).FirstOrDefault()
        If Permission Is Nothing Then Permission = New Permissions
        ' The raw table is kept alongside the typed first row. clsSetting is Nothing when
        ' tblSetting has no undeleted row.
        dtSetting = Fuctions.GetAllWithoutDeleted("tblSetting", "", "")
        clsSetting = Spark.Core.Helper.DataTableToList(Of Setting)(dtSetting).FirstOrDefault()
        clsCurrency = ListRespond.CurrencyList()
        ' clsPOSStation is Nothing when no station has the configured ID.
        clsPOSStation = ListRespond.POSStation("ID = @id", New SqlClient.SqlParameter("@id", My.Settings.POSStationID)).FirstOrDefault()
        ' An empty filter loads every undeleted invoice type, for all stations.
        clsInvoiceType = ListRespond.InvoiceType("")
        WorkPeriod_Id = Spark.Core.DL.User.GetWorkPeriodByUserID(User_id)
        EnablePOS = (WorkPeriod_Id <> "")
        ' The match ignores case, so "ar" and "Arabic" both pick Arabic. A null or any other
        ' language leaves Resource as Nothing.
        Select Case If(User.Language, "").ToUpper
            Case "AR", "ARABIC"
                Resource = My.Resources.TranslateAR.ResourceManager
            Case "FR", "FRENCH"
                Resource = My.Resources.TranslateFR.ResourceManager
            Case Else
                Resource = Nothing
        End Select
    End Sub

End Module
