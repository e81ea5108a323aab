Public Class FrmMain
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' CDate parses with current culture; month-first locales throw here.
        Dim myDatumOd As Date = CDate("26/04/1980 08:55:00")
        Dim txtDatumDo As String = ""
        txtDatumDo = txtDatumDo & DateDiff(DateInterval.Day, myDatumOd, Now())
        LblBrDan.Text = txtDatumDo.ToString
    End Sub

End Class
