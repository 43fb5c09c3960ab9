''' <summary>
''' On a button click, computes road speed from engine rpm, the checked gear, sprocket tooth counts
''' and tire diameter, and shows it in km/h; any runtime error blanks the result.
''' </summary>
Public Class Speed

    Dim gearRatio, tireCircumference, roadSpeed, totalRatio As Decimal

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo Failed

        ' If no gear is checked, gearRatio keeps its last value, or zero at first, which sends the
        ' division below to Failed.
        If first.Checked = True Then gearRatio = 3.0
        If second.Checked = True Then gearRatio = 1.857
        If third.Checked = True Then gearRatio = 1.368
        If fourth.Checked = True Then gearRatio = 1.143
        If fifth.Checked = True Then gearRatio = 0.957

        ' The message does not stop the method; a zero front count still reaches the division and
        ' ends at Failed.
        If Val(f.Text) = 0 Then MsgBox("フロントスプロケットの値が不正です。", 0, "エラー")
        If Val(r.Text) = 0 Then MsgBox("リアスプロケットの値が不正です。", 0, "エラー")

        totalRatio = 3.47 * gearRatio * Val(r.Text) / Val(f.Text)
        tireCircumference = Val(tire.Text) * 3.1415
        ' 1000 ^ 2 turns mm per minute into km. Defaults of 10000 rpm, 14/45, 1st gear and 627 mm
        ' give about 35.32 km/h.
        roadSpeed = Val(rpm.Text) / totalRatio * tireCircumference / 1000 ^ 2 * 60
        ' The format pads to two integer digits and two decimals, so 5.5 shows as 05.50km/h.
        answer.Text = String.Format("{0:##00.00}km/h", roadSpeed)
        Exit Sub
Failed:
        answer.Text = ""
    End Sub

End Class
