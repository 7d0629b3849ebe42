Namespace My

    ' Startup: the program's optional argument names the form to open instead of the default one.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count = 0 Then Return
            Select Case e.CommandLine(0)
                Case "lookUpEmployeesByJob"
                    Me.MainForm = My.Forms.lookUpEmployeesByJob
                Case "lookUpJobsByEmpForm"
                    Me.MainForm = My.Forms.lookUpJobsByEmpForm
            End Select
        End Sub

    End Class

End Namespace
