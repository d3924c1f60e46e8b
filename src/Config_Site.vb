' Fills the configuration and management-software tables of one dataset when the dialog opens, and
' on save writes both back through their table adapters, reloads them, and takes the server URL
' from the first configuration row, if there is one.
Public Class Config_Site
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Validate and EndEdit push any cell still being edited into its row, so the Update calls
        ' below include it.
        Me.Validate()
        Me.ConfigurationBindingSource.EndEdit()
        Me.ConfigurationTableAdapter.Update(Me.CCSitesDataSet.Configuration)
        Me.Management_Software_vs_PHP_FileBindingSource.EndEdit()
        Me.Management_Software_vs_PHP_FileTableAdapter.Update(Me.CCSitesDataSet.Management_Software_vs_PHP_File)
        ' Refilling replaces the dataset rows with what the database now holds before row 0 is
        ' read.
        Me.ConfigurationTableAdapter.Fill(Me.CCSitesDataSet.Configuration)
        Me.Management_Software_vs_PHP_FileTableAdapter.Fill(Me.CCSitesDataSet.Management_Software_vs_PHP_File)
        'CURRENTLY CHOOSES THE FIRST ROW EVERY TIME
        site_row_index = 0
        ralriro_server_url = If(CCSitesDataSet.Configuration.Rows.Count = 0, "", CCSitesDataSet.Configuration.Rows(0).Item("RALRIRO Server").ToString())
        If ralriro_server_url.StartsWith("http://") Then ralriro_server_url = ralriro_server_url.Substring("http://".Length)
        If Not ralriro_server_url.Contains("https://") Then ralriro_server_url = "https://" & ralriro_server_url
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' ClearBeforeFill is set on both adapters, so each Fill replaces the table's rows.
    ''' </summary>
    Private Sub Config_Site_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Management_Software_vs_PHP_FileTableAdapter.Fill(Me.CCSitesDataSet.Management_Software_vs_PHP_File)
        Me.ConfigurationTableAdapter.Fill(Me.CCSitesDataSet.Configuration)

    End Sub
End Class
