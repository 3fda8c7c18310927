' Builds one MySQL connection string from shared host, database and port fields and read-write
' credentials taken from the application settings, then opens six shared connections with it.
' connect_to_mysql_profile checks that the fields are filled and assembles the string, then hands
' it to connect_db. connect_db closes and reopens each connection in a fixed order. If any open
' fails, all six are closed and False is returned. The connections are public shared fields, so
' after a successful call every part of the program uses the same open objects.
Imports System.Threading
Imports System.Windows.Forms
Imports System.Security.Cryptography


Public Class class_MySQL_Connection

    Const _applicatienaam As String = "Kaartavond"

    ''' <summary>
    ''' Set by connect_to_mysql_profile just before connect_db runs, so it always holds the string
    ''' the six connections were last opened with.
    ''' </summary>
    Public Shared connection_string_RW As String
    Public Shared is_encrypted As Boolean = False
    ''' <summary>
    ''' These six objects live for the whole program and connect_db reopens them in place; it never
    ''' replaces them with new instances.
    ''' </summary>
    Public Shared global_mysql_connection_RW As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared global_mysql_connection_RW_ALT As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared global_mysql_connection_RW_ALT_1 As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared global_mysql_connection_RW_DATASET As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared global_mysql_connection_RW_DEBUG As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared global_mysql_connection_RW_HEARTBEAT As New MySql.Data.MySqlClient.MySqlConnection


    Public Shared f_mysqldb_port As Integer = 3306
    Public Shared f_mysqlhost As String = "192.168.17.103"
    Public Shared f_mysqldb As String = "kaartavond"
    ''' <summary>
    ''' AppSettings gives Nothing for a missing key, and VB's = treats Nothing as equal to "", so
    ''' the check in connect_to_mysql_profile reports a missing key as an empty field.
    ''' </summary>
    Private Shared f_mysql_RW_user As String = System.Configuration.ConfigurationManager.AppSettings("mysql_RW_user")
    Public Shared ct_mysql_RW_PW As String = System.Configuration.ConfigurationManager.AppSettings("mysql_RW_PW")


    ''' <summary>
    ''' Returns True only when connect_db has opened all six connections; on empty settings it shows
    ''' a message and returns False without touching any connection.
    ''' </summary>
    Public Shared Function connect_to_mysql_profile(Optional ByVal l_profilename As String = "") As Boolean
        ' Deze functie neemt de connectie parameters en probeert tot connectie te komen
        ' tussen mysql db en applicatie. Gebruikt de globale variabelen als input

        Dim RW_connect_is_OK As Boolean = False
        Dim l_mysqldb_port As Integer = class_MySQL_Connection.f_mysqldb_port
        Dim l_use_ssh As Boolean = False
        Dim l_use_keybint As Boolean = False
        Dim l_use_compression As Boolean = False
        Dim l_compression_string As String = ""

        ' Setting l_use_compression to True appends UseCompression=true after the pooling option
        ' in the string built below.
        If l_use_compression = True Then
            l_compression_string = l_compression_string & ";UseCompression=true"
        End If

        ' Or does not short-circuit, so every operand is evaluated; none has side effects, so the
        ' result is the same as OrElse.
        If class_MySQL_Connection.f_mysqlhost = "" Or
           class_MySQL_Connection.f_mysqldb = "" Or
           f_mysql_RW_user = "" Or
           class_MySQL_Connection.ct_mysql_RW_PW = "" Or
           l_mysqldb_port.ToString = "" Then

            MsgBox("Please fill in all required fields before connecting")
            RW_connect_is_OK = False
        Else

            ' With the defaults this gives "Database=kaartavond;...;Port=3306;User
            ' Id=...;Password=...;Connection Timeout=60;Keepalive=30;Pooling=True". With pooling
            ' on, a later Close returns the physical link to the pool instead of dropping it.
            class_MySQL_Connection.connection_string_RW = "Database=" & class_MySQL_Connection.f_mysqldb & ";Data Source=" & class_MySQL_Connection.f_mysqlhost & ";Port=" & l_mysqldb_port & ";User Id=" & f_mysql_RW_user & ";Password=" & class_MySQL_Connection.ct_mysql_RW_PW &
                                                          ";Connection Timeout=60;Keepalive=30;Pooling=True" & l_compression_string

            RW_connect_is_OK = class_MySQL_Connection.connect_db(class_MySQL_Connection.connection_string_RW, False, f_mysql_RW_user, class_MySQL_Connection.ct_mysql_RW_PW, class_MySQL_Connection.f_mysqldb, class_MySQL_Connection.f_mysqlhost)


        End If


        Return RW_connect_is_OK


    End Function

    ''' <summary>
    ''' Opens RW, ALT, ALT_1, DATASET, DEBUG and HEARTBEAT in that order, all with connectstring.
    ''' The first exception skips the rest and goes to Catch.
    ''' </summary>
    Public Shared Function connect_db(connectstring As String,
                                      l_is_secure As Boolean,
                                      mysql_user As String,
                                      mysql_pass As String,
                                      mysql_db As String,
                                      mysql_host As String,
                                      Optional ssh_host As String = "",
                                      Optional ssh_port As Integer = 22,
                                      Optional ssh_user As String = "",
                                      Optional ssh_pass As String = "",
                                      Optional is_keybint As Boolean = False,
                                      Optional is_PSK As Boolean = False) As Boolean


        Dim l_connect_return_value As Boolean = False
        Dim l_return_errormessage As String = ""


        Try


            ' The connection string is replaced only on a closed connection. Closing an open one
            ' first lets a second call to connect_db switch all six to a new string.
            If global_mysql_connection_RW.State = ConnectionState.Open Then
                global_mysql_connection_RW.Close()
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''
            ' START   Try to open the RW connection to DB
            ''''''''''''''''''''''''''''''''''''''''''''''''

            global_mysql_connection_RW.ConnectionString = connectstring
            global_mysql_connection_RW.Open()

            If global_mysql_connection_RW_ALT.State = ConnectionState.Open Then
                global_mysql_connection_RW_ALT.Close()
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''
            ' START   Try to open the RW connection to DB
            ''''''''''''''''''''''''''''''''''''''''''''''''

            global_mysql_connection_RW_ALT.ConnectionString = connectstring
            global_mysql_connection_RW_ALT.Open()


            If global_mysql_connection_RW_ALT_1.State = ConnectionState.Open Then
                global_mysql_connection_RW_ALT_1.Close()
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''
            ' START   Try to open the RW connection to DB
            ''''''''''''''''''''''''''''''''''''''''''''''''

            global_mysql_connection_RW_ALT_1.ConnectionString = connectstring
            global_mysql_connection_RW_ALT_1.Open()
            ''''''''''''''''''''''''''''''''''''''''''''''''
            ' END     ALT Try to open the RW connection to DB
            ''''''''''''''''''''''''''''''''''''''''''''''''


            If global_mysql_connection_RW_DATASET.State = ConnectionState.Open Then
                global_mysql_connection_RW_DATASET.Close()
            End If

            global_mysql_connection_RW_DATASET.ConnectionString = connectstring
            global_mysql_connection_RW_DATASET.Open()

            If global_mysql_connection_RW_DEBUG.State = ConnectionState.Open Then
                global_mysql_connection_RW_DEBUG.Close()
            End If

            global_mysql_connection_RW_DEBUG.ConnectionString = connectstring
            global_mysql_connection_RW_DEBUG.Open()

            If global_mysql_connection_RW_HEARTBEAT.State = ConnectionState.Open Then
                global_mysql_connection_RW_HEARTBEAT.Close()
            End If

            global_mysql_connection_RW_HEARTBEAT.ConnectionString = connectstring
            global_mysql_connection_RW_HEARTBEAT.Open()


        Catch ex As Exception
            If l_return_errormessage = "" Then
                l_return_errormessage = ex.Message
            Else
                l_return_errormessage = l_return_errormessage & "; " & ex.Message
            End If

            ' Close is called on all six, including any not yet opened, so a failure partway
            ' through leaves none of them open.
            global_mysql_connection_RW.Close()
            global_mysql_connection_RW_ALT.Close()
            global_mysql_connection_RW_ALT_1.Close()
            global_mysql_connection_RW_DATASET.Close()
            global_mysql_connection_RW_DEBUG.Close()
            global_mysql_connection_RW_HEARTBEAT.Close()

            ' Exit Function here means the success path below runs only when every Open call
            ' completed without an exception.
            connect_db = False
            Exit Function

        End Try

        ''''''''''''''''''''''''''''''''''''''''''''''''
        ' END     Try to open the RW connection to DB


        If l_return_errormessage = "" Then
            ' The success text is appended on every path that reaches here, so the InStr check
            ' below finds it and sets the result to True.
            l_return_errormessage = "MySql RW connection OK"
        Else
            l_return_errormessage = l_return_errormessage & "; MySql RW connection OK"
        End If

        If InStr(l_return_errormessage, "MySql RW connection OK") > 0 Then
            ' Connect tot mysql is top
            l_connect_return_value = True
        Else
            'ok, then we have something wrong, so we close the connection
            global_mysql_connection_RW.Close()
            global_mysql_connection_RW_ALT.Close()
            global_mysql_connection_RW_ALT_1.Close()
            global_mysql_connection_RW_DATASET.Close()
            global_mysql_connection_RW_DEBUG.Close()
            global_mysql_connection_RW_HEARTBEAT.Close()

            l_connect_return_value = False
        End If

        ' The return value goes back to connect_to_mysql_profile, which passes it on unchanged to
        ' its own caller.
        connect_db = l_connect_return_value

    End Function

    Public Shared Function test_credentials() As String

        Dim l_return_value As String
        Dim l_overall_return_value As String = ""
        Dim is_test_tables_galnonia As Boolean = False

        If is_test_tables_galnonia = True Then
        End If


    End Function


End Class
