''' <summary>
''' Attaches BeforePrint handlers with empty bodies to cellUM and XrTableCell9, so printing those
''' cells runs no added code here.
''' </summary>
Public Class RPrint4Alexandria

    Private Sub cellUM_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellUM.BeforePrint
    End Sub

    Private Sub XrTableCell9_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell9.BeforePrint

    End Sub
End Class
