Imports System.Data.OleDb

Public Class scores

    ''' <summary>
    ''' Reads every row of the scores table and writes each one over the same labels, so the last
    ''' row is the one that shows, and an empty table leaves the labels as designed. Columns are
    ''' taken by position: column 0 fills games, and columns 1 to 10 are five pairs of a value and
    ''' the figure shown after it in brackets.
    ''' </summary>
    Private Sub scores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Summary: " & Stats.cmb_league.Text
        Dim MyConnection1 As OleDbConnection
        Dim command As OleDbCommand
        MyConnection1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sport-analyzer\dbase.mdb;")
        MyConnection1.Open()
        command = New OleDbCommand("SELECT [scores].* FROM [scores]", MyConnection1)
        Dim Reader1 As OleDbDataReader = command.ExecuteReader
        While Reader1.Read()
            ' Nothing checks column names, so the scores table's field order must match these
            ' ordinals.
            Me.games.Text = Reader1(0)
            Me.homewins.Text = Reader1(1) & " (" & Reader1(2) & "%)"
            Me.draws.Text = Reader1(3) & " (" & Reader1(4) & "%)"
            Me.awaywins.Text = Reader1(5) & " (" & Reader1(6) & "%)"
            Me.goals.Text = Reader1(7) & " (" & Reader1(8) & " per game)"
            Me.over25.Text = Reader1(9) & " (" & Reader1(10) & "%)"
        End While
        Reader1.Close()
        MyConnection1.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
