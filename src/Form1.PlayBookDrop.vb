Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "PlayBook drag and drop"
    Private Sub DragDropBar_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DragDropBar.DragDrop
        Dim Dropped As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
        ' A file is refused unless its name ends in lowercase ".bar" or ".apk". The test is
        ' case-sensitive, so one "App.BAR" rejects the whole drop and nothing is added.
        If Dropped.Any(Function(f) Not (f.EndsWith(".bar") Or f.EndsWith(".apk"))) Then
            ToolStripStatusLabel1.Text = "Only .BAR and .APK files can be added."
            MsgBox("Only .BAR and .APK files can be added.")
            Return
        End If
        DragDropBar.Visible = False
        For Each FileName As String In Dropped
            ' Dropped files are ticked when auto-install is on, because the install path only
            ' reads PBBox.CheckedItems.
            PBBox.Items.Add(FileName, InstallFileOnDrag.Checked)
        Next
        FilesGroupBox.Text = "Files (" & PBBox.Items.Count & "):"
        If InstallFileOnDrag.Checked Then InstallToPB_Click(InstallToPB, EventArgs.Empty)
    End Sub
#End Region

End Class
