' Public module fields act as process-wide globals, so every form shares one site cursor and one
' set of server settings.
Module Module1

    ''' <summary>
    ''' As Byte, these range from 0 to 255, and assigning a larger row count raises an
    ''' OverflowException.
    ''' </summary>
    Public sites_num_rows As Byte = 0
    Public site_row_index As Byte = 0
    Public current_site_active As Boolean
    Public current_sitecode As String = ""
    Public current_mgmt_software As String = ""
    Public current_geotime_offset As String = ""
    Public current_interface_path As String = ""
    Public current_interface_file_path As String = ""
    Public current_management_company As String = ""

    Public ralriro_server_url As String = "" 'this the root url of server
    Public Server_PHP_File As String = ""
    Public ralriro_server_file_url As String = "" ' this the url + php file for making posts back to the server


End Module
