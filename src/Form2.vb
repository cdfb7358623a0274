''' <summary>
''' Form that shows today's date when it loads, starts Timer1 whenever the ListView selection
''' changes, and closes itself to show Mainform when Button1 is clicked.
''' </summary>
Public Class Form2

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Runs on deselection too, so the timer starts even when nothing ends up selected; calling
        ' Start on a running timer changes nothing.
        Timer1.Start()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The handler keeps running after Close, so Mainform is still shown.
        Me.Close()
        Mainform.Show()

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LblDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDate.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Today has a midnight time, so converting it to text gives only the short date in the
        ' current culture.
        LblDate.Text = Today
    End Sub

End Class
