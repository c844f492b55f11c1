' Shows one day's log in a grid: the picked date, formatted ddMMyyyy, names the .log file that
' Logs opens in the chosen folder. The text box only mirrors the dialog's path, which is what the
' display reads.
Imports System.IO

Public Class FrmLog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnAffiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffiche.Click
        Dim l As New Logs(Me.dtpJournal.Value.ToString("ddMMyyyy"), Me.dirSelect.SelectedPath)
        l.Load(Me.dtgJournal)
        Me.dtgJournal.Update()
        l.Dispose()
        ' Called directly so the last column is refitted to the newly loaded columns.
        Me.dtgJournal_SizeChanged(Nothing, Nothing)
    End Sub

    Private Sub btnRepertoire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepertoire.Click
        Me.dirSelect.ShowDialog()
        Me.txtRepertoire.Text = Me.dirSelect.SelectedPath
    End Sub

    Private Sub FrmLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.dirSelect.SelectedPath = System.IO.Directory.GetCurrentDirectory & "\Logs"
        Me.txtRepertoire.Text = Me.dirSelect.SelectedPath
    End Sub

    Private Sub dtgJournal_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgJournal.SizeChanged
        ' Skipped until a log is loaded and its five columns exist.
        If dtgJournal.Columns.Count = 5 Then
            ' Example: grid 800 wide, four columns of 100, row header 40: 800 - 440 - 25 = 335.
            dtgJournal.Columns(4).Width = Math.Max(dtgJournal.Columns(4).MinimumWidth, dtgJournal.Width - (dtgJournal.Columns(0).Width + dtgJournal.Columns(1).Width + dtgJournal.Columns(2).Width + dtgJournal.Columns(3).Width + Me.dtgJournal.RowHeadersWidth) - 25)
        End If
    End Sub

End Class
