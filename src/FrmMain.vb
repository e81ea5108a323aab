''' <summary>
''' On load, shows in LblBrDan the whole days elapsed since a fixed date and time.
''' </summary>
Public Class FrmMain
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim myDatumOd As Date = #4/26/1980 8:55:00 AM#
        ' Computed once per load, so the count stays the same while the form is open.
        LblBrDan.Text = DateDiff(DateInterval.Day, myDatumOd, Now()).ToString
    End Sub

End Class
