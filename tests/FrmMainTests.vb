''' <summary>
''' Checks that the main form's LblBrDan label shows the whole days elapsed since a fixed start
''' moment.
''' </summary>
Public Class FrmMainTests
    <Fact>
    Public Sub ShowsWholeDaysSinceStartInMonthFirstCulture()
        ' Fixes a US culture so date parsing and number text follow month-first conventions.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using frm As New FrmMain
            frm.Show()
            Dim expected = (DateTime.Now - New DateTime(1980, 4, 26, 8, 55, 0)).Days
            Assert.Equal(expected.ToString(), frm.Controls("LblBrDan").Text)
        End Using
    End Sub
End Class
