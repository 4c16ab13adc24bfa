Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI

Public Class GeneralHelp

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Stores the name in Helper.DatabaseName, which Insert, Update, UpdateImage, Delete,
    ''' DeletePermanently, LoadScaler, RunCommand and LoadAutoComplete all pass to DAHelper. The
    ''' parameterless constructor leaves that value as it is.
    ''' </summary>
    Public Sub New(ByVal StrDatabaseName As String)
        Helper.DatabaseName = StrDatabaseName
    End Sub

    ''' <summary>
    ''' Formats a date as yyyyMMdd, for example 5 March 2024 becomes "20240305". The default Date
    ''' value (01/01/0001) equals Nothing, so it returns Nothing instead of "00010101".
    ''' </summary>
    Function SQLdate(ByVal dDate As Date) As String
        If dDate <> Nothing Then
            Return dDate.ToString("yyyyMMdd")
        Else : Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Uses the 12-hour clock with a designator, so 5 March 2024 14:30:00 becomes "20240305
    ''' 02:30:00 PM". The default Date returns Nothing.
    ''' </summary>
    Function SQLdateTime(ByVal dDate As Date) As String
        If dDate <> Nothing Then
            Dim strTempDate As String = dDate.ToString("yyyyMMdd hh:mm:ss tt")
            ' The tt designator follows the current culture. Under an Arabic culture it gives م or
            ' ص, and these are replaced with PM and AM.
            strTempDate = strTempDate.Replace("م", "PM")
            strTempDate = strTempDate.Replace("ص", "AM")
            Return strTempDate
        Else : Return Nothing
        End If
    End Function

    Sub MoveBindingPos(ByVal pBs As BindingSource, ByVal pPropertyName As String, ByVal pKey As Object)
        ' Find returns the index of the first item whose pPropertyName equals pKey, and the
        ' binding source moves to that item.
        pBs.Position = pBs.Find(pPropertyName, pKey)
    End Sub

    Function GetDataTable(ByVal StrDatabase As String, ByVal StrSQL As String) As DataTable
        Dim DA As New DAHelper(StrDatabase, 20, False, False)
        Try
            ' The query runs on a connection to StrDatabase, with the login of the program's connection.
            Dim Builder As New SqlClient.SqlConnectionStringBuilder(Spark.Core.DL.Settings.Connection.ConnectionString) With {.InitialCatalog = StrDatabase}
            Dim Table As New DataTable
            ' Fill opens and closes the connection on its own, so no connection is left open after
            ' this line.
            Call New SqlClient.SqlDataAdapter(StrSQL, Builder.ConnectionString).Fill(Table)
            Return Table
        Catch ex As Exception
            ' A plain Throw passes the exception to the caller with its original stack trace.
            Throw
        End Try
    End Function

#Region "Maintain records"
    Sub Insert(ByVal MyCol As Hashtable, ByVal TableName As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Dim StrSQL As String
        Try
            ' The statement is the table name followed by whatever InsertStringFactory builds from
            ' the MyCol entries. DAHelper then runs it.
            StrSQL = "Insert Into " & TableName & " " & DA.InsertStringFactory(MyCol, "N")
            'InsertCommand
            DA.ExecuteInsertQuery(StrSQL)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Sub Update(ByVal MyCol As Hashtable, ByVal TableName As String, ByVal FieldName As String, ByVal ID As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Dim StrSQL As String
        Try

            ' Only the ID value is quoted. Its single quotes are doubled, so O'Neil becomes
            ' 'O''Neil'. TableName and FieldName go into the text exactly as given.
            StrSQL = "UPDATE " & TableName & " SET " & DA.UpdateStringFactory(MyCol, "N") & _
                    " Where " & FieldName & " = '" & Replace(ID, "'", "''") & "'"

            DA.ExecuteInsertQuery(StrSQL)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub UpdateImage(ByVal StrImageFile As String, _
                ByVal TableName As String, _
                ByVal ImageFldName As String, _
                       ByVal StrWhere As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        DA.UpdateImage(StrImageFile, TableName, ImageFldName, StrWhere)
    End Sub

    Public Sub UpdateImage(ByVal Image As Drawing.Image, _
               ByVal TableName As String, _
               ByVal ImageFldName As String, _
                       ByVal StrWhere As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        DA.UpdateImage(Image, TableName, ImageFldName, StrWhere)
    End Sub


    ''' <summary>
    ''' Marks rows by setting Del = 1 instead of removing them, so the table needs a Del column.
    ''' DeletePermanently is the call that removes rows.
    ''' </summary>
    Sub Delete(ByVal id As String, ByVal TableName As String, ByVal FieldName As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Try
            Dim StrSQL As String = "UPDATE " & TableName & " SET Del = 1 WHERE " & FieldName & " = '" & Replace(id, "'", "''") & "'"
            DA.RunCommand(StrSQL)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Sub DeletePermanently(ByVal id As String, ByVal TableName As String, ByVal FieldName As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Try
            ' Uses the same quoting of id as Delete but issues a real DELETE, so every row whose
            ' FieldName matches is removed.
            Dim StrSQL As String = "DELETE FROM " & TableName & " WHERE " & FieldName & " = '" & Replace(id, "'", "''") & "'"
            DA.RunCommand(StrSQL)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Clients"
    ''' <summary>
    ''' Passes the statement through unchanged and returns DAHelper's result as an Integer.
    ''' </summary>
    Function LoadScaler(ByVal i_SQLStatement As String) As Integer
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Try
            Return DA.LoadScaler(i_SQLStatement)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Report Designer"
    ''' <summary>
    ''' Both StrCustomReportName and btnSaveDefault are ByRef. After a save, the caller's variable
    ''' holds the new .repx path.
    ''' </summary>
    Sub OpenDesigner(ByRef StrCustomReportName As String, ByRef CurrentReport As XtraReport, Optional ByRef btnSaveDefault As SimpleButton = Nothing)
        Dim MyDialog As New DevExpress.Utils.WaitDialogForm("Loading Report Designer ..please wait")
        Try
            ' An empty name leaves the report's current layout in place.
            If StrCustomReportName <> "" Then CurrentReport.LoadLayout(StrCustomReportName)
            Dim SaveDialog As New SaveFileDialog()
            SaveDialog.Filter = "Custom Reports Files|*.repx"
            Dim designForm As New XRDesignFormEx()
            Dim designPanel As XRDesignPanel = designForm.DesignPanel
            Dim saveCommandHandler As New SaveCommandHandler(designPanel)
            designPanel.AddCommandHandler(saveCommandHandler)
            With designPanel
                .SetCommandVisibility(ReportCommand.NewReport, CommandVisibility.None)
                .SetCommandVisibility(ReportCommand.NewReportWizard, CommandVisibility.None)
                .OpenReport(CurrentReport)
            End With
            ' Closes the wait dialog before the modal designer opens, so it does not stay on
            ' screen behind it.
            MyDialog.Close()
            designForm.ShowDialog()
            designPanel.CloseReport()
            designForm.Dispose()
            ' Asks for the save location only after the designer window has closed. If the user
            ' cancels, FileName stays empty and nothing is saved or reloaded.
            SaveDialog.ShowDialog()
            If SaveDialog.FileName <> "" Then
                CurrentReport.SaveLayout(SaveDialog.FileName)
                StrCustomReportName = SaveDialog.FileName
                If Not btnSaveDefault Is Nothing Then btnSaveDefault.Enabled = True
                ' Reloads the layout from the file it was just written to, then rebuilds the
                ' document so the report shows the saved design.
                CurrentReport.LoadLayout(StrCustomReportName)
                CurrentReport.CreateDocument()
            End If
            SaveDialog.Dispose()
        Catch ex As Exception
            MyDialog.Close()
            Throw ex
        End Try

    End Sub

#End Region

#Region "Helper Functions"
    ''' <summary>
    ''' Returns True for DBNull, Nothing and a zero-length string. A Guid or a string of spaces
    ''' returns False, as does any other type.
    ''' </summary>
    Function IsDBNullOrEmptyString(ByVal Obj As Object) As Boolean
        If IsDBNull(Obj) Or Obj Is Nothing Then Return True
        If Obj.GetType().ToString().ToLower() = "system.guid" Then Return False
        If Obj.GetType().ToString().ToLower() = "system.string" Then
            If Obj.ToString() = "" Then Return True
        End If
        Return False
    End Function

    Sub RunCommand(ByVal i_SQLStatement As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Try
            DA.RunCommand(i_SQLStatement)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Import From Excel"
    Function GetExcelTable(ByVal StrFile As String) As DataTable
        Dim DA As New DALAccess(StrFile, 0)
        Dim DT As New DataTable
        Try
            ' Reads only the sheet named Sheet1. A workbook without a sheet of that name makes the
            ' load fail, and the exception goes to the caller.
            DT = DA.LoadExcelDatatable("select * from [Sheet1$]")
        Catch ex As Exception
            Throw ex
        End Try
        Return DT
    End Function
#End Region

#Region "AutoComplete"
    Sub LoadAutoComplete(ByVal StrField As String, ByRef cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal StrTable As String)
        Dim DA As New DAHelper(Helper.DatabaseName, 20, False, False)
        Dim StrSQL As String
        Dim DT As New DataTable
        Dim DR As DataRow
        Try
            ' The <> '' test drops both empty strings and NULL values, because NULL <> '' is never
            ' true. The list then has one entry per distinct non-empty value, in sorted order.
            StrSQL = "Select DISTINCT " & StrField & " From " & StrTable & " Where " & StrField & " <> ''" & _
                     " Order by " & StrField
            DT = Spark.Core.DL.Settings.LoadDatatable(StrSQL, 0)
            ' Clears the items before filling, so calling this again replaces the list instead of
            ' adding duplicates.
            cbo.Properties.Items.Clear()
            For Each DR In DT.Rows
                cbo.Properties.Items.Add(DR(StrField))
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#End Region

End Class
