' Shows how many rows the Main table holds and opens the web site or a mail message from its
' labels and menu item. The count is read once on load through the table adapter's connection,
' which is opened only for that query.
Imports System.Data.SqlServerCe


Public Class Frm_About

    Private Sub MI_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Close.Click
        Me.Close()
    End Sub

    Private Sub Frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.Default

        '***** Main *********
        Dim Cmd As SqlCeCommand
        Dim DA As ZalneVan.DSTableAdapters.MainTableAdapter
        DA = New ZalneVan.DSTableAdapters.MainTableAdapter
        ' The connection is opened by hand because ExecuteScalar needs an open connection.
        DA.Connection.Open()
        Cmd = New SqlCeCommand("SELECT count(*) FROM [Main]", DA.Connection)

        ' COUNT(*) yields one value, so ExecuteScalar returns it directly; 250 rows show as "250
        ' Records".
        Dim Nr As Integer = CInt(Cmd.ExecuteScalar)
        DA.Connection.Close()
        LB_Records.Text = Nr & " Records"
    End Sub

    Private Sub LB_BRIRENEX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_BRIRENEX.Click
        Process.Start("http://www.company.example", "")
    End Sub

    Private Sub LB_Mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Mail.Click
        Process.Start("mailto:admin@company.example", "")
    End Sub

    Private Sub MI_WebSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_WebSite.Click
        Process.Start("http://www.company.example", "")
    End Sub
End Class
