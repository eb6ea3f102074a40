''' <summary>
''' Checks that Home's Button4 handler opens the form registered as "Report", that it is visible,
''' and then closes it.
''' </summary>
<Collection("env")>
Public Class HomeTests
    <Fact>
    Public Sub ReportEntryOpensReport()
        Ui.Run(Sub()
                   Ui.Click(Ui.Forms.Home, "Button4_Click")
                   Dim report = Application.OpenForms("Report")
                   Assert.NotNull(report)
                   Assert.True(report.Visible)
                   report.Close()
               End Sub)
    End Sub
End Class
