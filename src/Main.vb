''' <summary>
''' Form that reads four temperatures from text boxes and shows two log-mean temperature
''' differences: one pairs Temp1 with Temp3 and Temp2 with Temp4 (Label4), the other pairs Temp1
''' with Temp4 and Temp2 with Temp3 (Label3). Unit menu items only change the suffix text on six
''' labels. Load hides the start form and stops its Timer1, while About shows it again with Timer2
''' running.
''' </summary>
Public Class Main

    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click

        Try
            ' Results are cleared first, so a parse error leaves them empty rather than stale.
            Label4.Text = ""
            Label3.Text = ""

            Dim Temp1, Temp2, Temp3, Temp4, LMTDC, LMTDH As Double

            ' CDbl throws on non-numeric text, which is caught and shown in a message box.
            Temp1 = CDbl(TextBox1.Text)
            Temp2 = CDbl(TextBox2.Text)
            Temp3 = CDbl(TextBox3.Text)
            Temp4 = CDbl(TextBox4.Text)

            ' Example: 100, 60, 40, 20 give differences 60 and 40, so (60-40)/ln(1.5) ≈ 49.33.
            ' Equal differences give 0/0, which is NaN in Double arithmetic rather than an
            ' exception.
            LMTDC = (Math.Abs(Temp1 - Temp3) - Math.Abs(Temp2 - Temp4)) / Math.Log(Math.Abs(Temp1 - Temp3) / Math.Abs(Temp2 - Temp4))
            Label4.Text = Format(LMTDC, "standard")

            LMTDH = (Math.Abs(Temp1 - Temp4) - Math.Abs(Temp2 - Temp3)) / Math.Log(Math.Abs(Temp1 - Temp4) / Math.Abs(Temp2 - Temp3))
            Label3.Text = Format(LMTDH, "standard")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any error while touching the start form is skipped.
        On Error Resume Next
        start.Timer1.Enabled = False
        start.Visible = False

        Label3.Text = "0"
        Label4.Text = "0"
        Label5.Text = "'C"
        Label6.Text = "'C"
        Label7.Text = "'C"
        Label8.Text = "'C"
        Label9.Text = "'C"
        Label10.Text = "'C"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        start.Timer2.Enabled = True
        start.Visible = True

    End Sub

    Private Sub CToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CToolStripMenuItem.Click

        Label5.Text = "'C"
        Label6.Text = "'C"
        Label7.Text = "'C"
        Label8.Text = "'C"
        Label9.Text = "'C"
        Label10.Text = "'C"

    End Sub

    Private Sub KToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KToolStripMenuItem.Click

        ' Only the label text changes; values already shown are not converted.
        Label5.Text = "'K"
        Label6.Text = "'K"
        Label7.Text = "'K"
        Label8.Text = "'K"
        Label9.Text = "'K"
        Label10.Text = "'K"

    End Sub

    Private Sub FToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FToolStripMenuItem.Click

        Label5.Text = "'F"
        Label6.Text = "'F"
        Label7.Text = "'F"
        Label8.Text = "'F"
        Label9.Text = "'F"
        Label10.Text = "'F"

    End Sub
End Class
