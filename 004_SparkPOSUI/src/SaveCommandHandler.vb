Imports DevExpress.XtraReports.UserDesigner

''' <summary>
''' Takes the designer's Save commands: GeneralHelp.OpenDesigner saves the layout itself after the designer closes.
''' </summary>
Public Class SaveCommandHandler
    Implements ICommandHandler

    Private panel As XRDesignPanel

    Public Sub New(ByVal panel As XRDesignPanel)
        Me.panel = panel
    End Sub

    Public Sub HandleCommand(ByVal command As ReportCommand, ByVal args() As Object) Implements ICommandHandler.HandleCommand
        panel.ReportState = ReportState.Saved
    End Sub

    Public Function CanHandleCommand(ByVal command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean Implements ICommandHandler.CanHandleCommand
        useNextHandler = Not (command = ReportCommand.SaveFile OrElse command = ReportCommand.SaveFileAs)
        Return Not useNextHandler
    End Function

End Class
