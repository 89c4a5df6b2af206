''' <summary>
''' Shows the ztreakss table of DbaseDataSet through ZtreakssTableAdapter and lets the user reload
''' it. The table is filled when the form loads. RadButton1 refills it through FillBy, filtered by
''' the texts of Stats.tms1 and Stats.tms2. Each radio button, and each of Button1 to Button3, first
''' runs one pasikartoja routine and then refills the whole table.
''' </summary>
Public Class Streak


    Private Sub Streak_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every row of ztreakss so the form opens with the full table; later handlers
        ' replace this content.
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub

    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        ' Narrows the table by the two values on the Stats form; their text is passed as typed, so
        ' empty boxes reach the query unchanged.
        Me.ZtreakssTableAdapter.FillBy(Me.DbaseDataSet.ztreakss, Stats.tms1.Text, Stats.tms2.Text)

    End Sub

    Private Sub RadButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton2.Click
        ' Only dismisses this form; no save back to the database is made here.
        Me.Close()
    End Sub

    Private Sub RadGroupBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadGroupBox1.Click

    End Sub

    Private Sub RadRadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadRadioButton1.Click

        ' Runs before the Fill calls, so the dataset holds the table as it stands after this
        ' routine; the other radio buttons and Button1 to Button3 keep the same run-then-refill
        ' order.
        pasikartoja()
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub

    Private Sub RadRadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadRadioButton2.Click

        pasikartoja_namuos()
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub

    Private Sub RadRadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadRadioButton3.Click

        pasikartoja_isvykoje()
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Button1 to Button3 use the routines whose names end in 1.
        pasikartoja1()
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        pasikartoja_namuos1()
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        pasikartoja_isvykoje1()
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)
        Me.ZtreakssTableAdapter.Fill(Me.DbaseDataSet.ztreakss)

    End Sub
End Class
