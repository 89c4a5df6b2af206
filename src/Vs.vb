' When the form loads, it fills two head-to-head tables of the shared dataset, then builds its
' title and two team logo paths from selections on the Stats form. Four text boxes that hold
' values in the 0–100 range are each shaded on the same ten-point scale, from white up to dark
' blue, with white text above 50. Those values are then rounded to two decimals. The gap between
' HHTextBox and GG2 is shown both ways in A1 and A2, green when zero or positive and red when
' negative. All the numeric work relies on Visual Basic converting text to Double implicitly, so
' non-numeric text makes the comparisons throw.
Partial Public Class Vs
    Inherits Telerik.WinControls.UI.RadForm

    Private Sub Vs_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both fills run before any text box below is read, so any values those boxes take from
        ' the dataset are already in place when the colouring starts.
        Me.Stats_h2h2TableAdapter.Fill(Me.DbaseDataSet.stats_h2h2)
        Me.Stats_h2hTableAdapter.Fill(Me.DbaseDataSet.stats_h2h)
        ' The title and image paths read controls on the Stats form through its default instance,
        ' so that form's selections must be set before this form loads; for example, teams A and B
        ' in league L give the title "A vs B / L".
        Me.Text = Stats.tms1.Text & " " & "vs" & " " & Stats.tms2.Text & " / " & Stats.cmb_league.Text
        ' Each logo is looked up as a GIF named after the team text, inside a folder named by
        ' cmb_salis.
        PictureBox1.ImageLocation = "C:\Sport-Analyzer\pix\" & Stats.cmb_salis.Text & "\" & Stats.tms1.Text & ".GIF"
        PictureBox2.ImageLocation = "C:\Sport-Analyzer\pix\" & Stats.cmb_salis.Text & "\" & Stats.tms2.Text & ".GIF"
        ' Bands are ten-point steps that include their upper bound, so exactly 90 falls in the
        ' 80–90 band and exactly 100 in the darkest one. The band is picked from the text as
        ' loaded, before the rounding further down. A value below 0 or above 100 matches no branch
        ' and keeps the box's existing colours.
        If HHTextBox.Text > 90 And HHTextBox.Text <= 100 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 0, 34, 102)
            HHTextBox.ForeColor = Color.White
        ElseIf HHTextBox.Text > 80 And HHTextBox.Text <= 90 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 39, 64, 139)
            HHTextBox.ForeColor = Color.White
        ElseIf HHTextBox.Text > 70 And HHTextBox.Text <= 80 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 58, 95, 205)
            HHTextBox.ForeColor = Color.White
        ElseIf HHTextBox.Text > 60 And HHTextBox.Text <= 70 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 72, 118, 255)
            HHTextBox.ForeColor = Color.White
        ElseIf HHTextBox.Text > 50 And HHTextBox.Text <= 60 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 108, 166, 205)
            HHTextBox.ForeColor = Color.White
        ElseIf HHTextBox.Text > 40 And HHTextBox.Text <= 50 Then
            ' From 50 down, the lighter shades switch the text to black.
            HHTextBox.BackColor = Color.FromArgb(&HFF, 126, 192, 238)
            HHTextBox.ForeColor = Color.Black
        ElseIf HHTextBox.Text > 30 And HHTextBox.Text <= 40 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 174, 238, 238)
            HHTextBox.ForeColor = Color.Black
        ElseIf HHTextBox.Text > 20 And HHTextBox.Text <= 30 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 209, 238, 238)
            HHTextBox.ForeColor = Color.Black
        ElseIf HHTextBox.Text > 10 And HHTextBox.Text <= 20 Then
            HHTextBox.BackColor = Color.FromArgb(&HFF, 224, 238, 238)
            HHTextBox.ForeColor = Color.Black
        ElseIf HHTextBox.Text >= 0 And HHTextBox.Text <= 10 Then
            HHTextBox.BackColor = Color.White
            HHTextBox.ForeColor = Color.Black
        End If


        ' GGTextBox uses exactly the same scale as HHTextBox, so a change to the bands or colours
        ' must be repeated in all four blocks.
        If GGTextBox.Text > 90 And GGTextBox.Text <= 100 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 0, 34, 102)
            GGTextBox.ForeColor = Color.White
        ElseIf GGTextBox.Text > 80 And GGTextBox.Text <= 90 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 39, 64, 139)
            GGTextBox.ForeColor = Color.White
        ElseIf GGTextBox.Text > 70 And GGTextBox.Text <= 80 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 58, 95, 205)
            GGTextBox.ForeColor = Color.White
        ElseIf GGTextBox.Text > 60 And GGTextBox.Text <= 70 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 72, 118, 255)
            GGTextBox.ForeColor = Color.White
        ElseIf GGTextBox.Text > 50 And GGTextBox.Text <= 60 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 108, 166, 205)
            GGTextBox.ForeColor = Color.White
        ElseIf GGTextBox.Text > 40 And GGTextBox.Text <= 50 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 126, 192, 238)
            GGTextBox.ForeColor = Color.Black
        ElseIf GGTextBox.Text > 30 And GGTextBox.Text <= 40 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 174, 238, 238)
            GGTextBox.ForeColor = Color.Black
        ElseIf GGTextBox.Text > 20 And GGTextBox.Text <= 30 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 209, 238, 238)
            GGTextBox.ForeColor = Color.Black
        ElseIf GGTextBox.Text > 10 And GGTextBox.Text <= 20 Then
            GGTextBox.BackColor = Color.FromArgb(&HFF, 224, 238, 238)
            GGTextBox.ForeColor = Color.Black
        ElseIf GGTextBox.Text >= 0 And GGTextBox.Text <= 10 Then
            GGTextBox.BackColor = Color.White
            GGTextBox.ForeColor = Color.Black
        End If

        ' HH2 uses the same scale and colours as the two blocks above.
        If HH2.Text > 90 And HH2.Text <= 100 Then
            HH2.BackColor = Color.FromArgb(&HFF, 0, 34, 102)
            HH2.ForeColor = Color.White
        ElseIf HH2.Text > 80 And HH2.Text <= 90 Then
            HH2.BackColor = Color.FromArgb(&HFF, 39, 64, 139)
            HH2.ForeColor = Color.White
        ElseIf HH2.Text > 70 And HH2.Text <= 80 Then
            HH2.BackColor = Color.FromArgb(&HFF, 58, 95, 205)
            HH2.ForeColor = Color.White
        ElseIf HH2.Text > 60 And HH2.Text <= 70 Then
            HH2.BackColor = Color.FromArgb(&HFF, 72, 118, 255)
            HH2.ForeColor = Color.White
        ElseIf HH2.Text > 50 And HH2.Text <= 60 Then
            HH2.BackColor = Color.FromArgb(&HFF, 108, 166, 205)
            HH2.ForeColor = Color.White
        ElseIf HH2.Text > 40 And HH2.Text <= 50 Then
            HH2.BackColor = Color.FromArgb(&HFF, 126, 192, 238)
            HH2.ForeColor = Color.Black
        ElseIf HH2.Text > 30 And HH2.Text <= 40 Then
            HH2.BackColor = Color.FromArgb(&HFF, 174, 238, 238)
            HH2.ForeColor = Color.Black
        ElseIf HH2.Text > 20 And HH2.Text <= 30 Then
            HH2.BackColor = Color.FromArgb(&HFF, 209, 238, 238)
            HH2.ForeColor = Color.Black
        ElseIf HH2.Text > 10 And HH2.Text <= 20 Then
            HH2.BackColor = Color.FromArgb(&HFF, 224, 238, 238)
            HH2.ForeColor = Color.Black
        ElseIf HH2.Text >= 0 And HH2.Text <= 10 Then
            HH2.BackColor = Color.White
            HH2.ForeColor = Color.Black
        End If


        ' GG2 uses the same scale as well; it is also the second operand of the A1 and A2 gaps
        ' below.
        If GG2.Text > 90 And GG2.Text <= 100 Then
            GG2.BackColor = Color.FromArgb(&HFF, 0, 34, 102)
            GG2.ForeColor = Color.White
        ElseIf GG2.Text > 80 And GG2.Text <= 90 Then
            GG2.BackColor = Color.FromArgb(&HFF, 39, 64, 139)
            GG2.ForeColor = Color.White
        ElseIf GG2.Text > 70 And GG2.Text <= 80 Then
            GG2.BackColor = Color.FromArgb(&HFF, 58, 95, 205)
            GG2.ForeColor = Color.White
        ElseIf GG2.Text > 60 And GG2.Text <= 70 Then
            GG2.BackColor = Color.FromArgb(&HFF, 72, 118, 255)
            GG2.ForeColor = Color.White
        ElseIf GG2.Text > 50 And GG2.Text <= 60 Then
            GG2.BackColor = Color.FromArgb(&HFF, 108, 166, 205)
            GG2.ForeColor = Color.White
        ElseIf GG2.Text > 40 And GG2.Text <= 50 Then
            GG2.BackColor = Color.FromArgb(&HFF, 126, 192, 238)
            GG2.ForeColor = Color.Black
        ElseIf GG2.Text > 30 And GG2.Text <= 40 Then
            GG2.BackColor = Color.FromArgb(&HFF, 174, 238, 238)
            GG2.ForeColor = Color.Black
        ElseIf GG2.Text > 20 And GG2.Text <= 30 Then
            GG2.BackColor = Color.FromArgb(&HFF, 209, 238, 238)
            GG2.ForeColor = Color.Black
        ElseIf GG2.Text > 10 And GG2.Text <= 20 Then
            GG2.BackColor = Color.FromArgb(&HFF, 224, 238, 238)
            GG2.ForeColor = Color.Black
        ElseIf GG2.Text >= 0 And GG2.Text <= 10 Then
            GG2.BackColor = Color.White
            GG2.ForeColor = Color.Black
        End If

        ' Adding 0 forces the text to be converted to Double before Math.Round, and the rounded
        ' number is written back as text; for example, 63.4567 becomes "63.46".
        HHTextBox.Text = Math.Round((HHTextBox.Text + 0), 2)
        GGTextBox.Text = Math.Round((GGTextBox.Text + 0), 2)
        HH2.Text = Math.Round((HH2.Text + 0), 2)
        GG2.Text = Math.Round((GG2.Text + 0), 2)

        ' A1 and A2 subtract the rounded texts, so A2 is always the negation of A1. With HHTextBox
        ' at 72.46 and GG2 at 55.1, A1 is 17.36 and A2 is -17.36. Rounding again trims
        ' floating-point noise left by the subtraction.
        A1.Text = Math.Round((HHTextBox.Text - GG2.Text), 2)
        A2.Text = Math.Round((GG2.Text - HHTextBox.Text), 2)

        'diferenta
        If A1.Text >= 0 And A1.Text < 15 Then
            ' Zero and positive gaps get a leading "+" and deepen from lime to dark green at 15,
            ' 30 and 50. Negative gaps already carry their minus sign, so they get no prefix.
            ' Tracing the example, 17.36 lands in the 15–30 band and shows "+17.36" on Green.
            A1.Text = "+" & A1.Text
            A1.ForeColor = Color.White
            A1.BackColor = Color.LimeGreen
        ElseIf A1.Text >= 15 And A1.Text < 30 Then
            A1.Text = "+" & A1.Text
            A1.ForeColor = Color.White
            A1.BackColor = Color.Green
        ElseIf A1.Text >= 30 And A1.Text < 50 Then
            A1.Text = "+" & A1.Text
            A1.ForeColor = Color.White
            A1.BackColor = Color.DarkOliveGreen
        ElseIf A1.Text >= 50 Then
            A1.Text = "+" & A1.Text
            A1.ForeColor = Color.White
            A1.BackColor = Color.DarkGreen
        ElseIf A1.Text < 0 And A1.Text >= -20 Then
            ' Negative gaps go from IndianRed down to DarkRed at -20 and -40, and -20 and -40
            ' themselves stay in the lighter band. The example's -17.36 therefore shows on
            ' IndianRed.
            A1.ForeColor = Color.White
            A1.BackColor = Color.IndianRed
        ElseIf A1.Text < -20 And A1.Text >= -40 Then
            A1.ForeColor = Color.White
            A1.BackColor = Color.Red
        ElseIf A1.Text < -40 Then
            A1.ForeColor = Color.White
            A1.BackColor = Color.DarkRed
        End If

        '---------2--------
        If A2.Text >= 0 And A2.Text < 15 Then
            ' A2 uses the same thresholds as A1. Because A2 is the negation of A1, only one of
            ' them is green unless the gap is zero, when both show "+0" on LimeGreen.
            A2.Text = "+" & A2.Text
            A2.ForeColor = Color.White
            A2.BackColor = Color.LimeGreen
        ElseIf A2.Text >= 15 And A2.Text < 30 Then
            A2.Text = "+" & A2.Text
            A2.ForeColor = Color.White
            A2.BackColor = Color.Green
        ElseIf A2.Text >= 30 And A2.Text < 50 Then
            A2.Text = "+" & A2.Text
            A2.ForeColor = Color.White
            A2.BackColor = Color.DarkOliveGreen
        ElseIf A2.Text >= 50 Then
            A2.Text = "+" & A2.Text
            A2.ForeColor = Color.White
            A2.BackColor = Color.DarkGreen
        ElseIf A2.Text < 0 And A2.Text >= -20 Then
            A2.ForeColor = Color.White
            A2.BackColor = Color.IndianRed
        ElseIf A2.Text < -20 And A2.Text >= -40 Then
            A2.ForeColor = Color.White
            A2.BackColor = Color.Red
        ElseIf A2.Text < -40 Then
            A2.ForeColor = Color.White
            A2.BackColor = Color.DarkRed
        End If

    End Sub
    End Class
