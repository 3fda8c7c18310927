Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports MySql.Data.MySqlClient
Imports spellekesavond

''' <summary>
''' Drives the program as a player does: one window (the program's own FRM_Matteke), on one thread
''' that pumps its messages, against the local MariaDB with the schema.
''' </summary>
Public Module Programma
    Private ReadOnly werk As New BlockingCollection(Of Action)
    Private ui_thread As Thread

    ''' <summary>
    ''' Runs the test body on the program's thread; My.Forms keeps one window per thread.
    ''' </summary>
    Public Sub OpUI(ByVal actie As Action)
        SyncLock werk
            If ui_thread Is Nothing Then
                ui_thread = New Thread(Sub()
                                           For Each a As Action In werk.GetConsumingEnumerable()
                                               a()
                                           Next
                                       End Sub)
                ui_thread.IsBackground = True
                ui_thread.SetApartmentState(ApartmentState.STA)
                ui_thread.Start()
            End If
        End SyncLock
        Dim fout As Exception = Nothing
        Dim klaar As New ManualResetEventSlim()
        werk.Add(Sub()
                     Try
                         actie()
                     Catch ex As Exception
                         fout = ex
                     End Try
                     klaar.Set()
                 End Sub)
        klaar.Wait()
        If fout IsNot Nothing Then Throw New Exception(fout.Message, fout)
    End Sub

    ''' <summary>
    ''' Pumps the window's messages (its timers included) until the condition holds.
    ''' </summary>
    Public Sub wacht(ByVal voorwaarde As Func(Of Boolean), Optional ByVal seconden As Integer = 10)
        Dim einde As Date = Now.AddSeconds(seconden)
        Do Until voorwaarde()
            If Now > einde Then Throw New TimeoutException("the program did not get there in " & seconden & " s")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' A fresh program window, as the start makes it.
    ''' </summary>
    Public Function start() As FRM_Matteke
        Global.spellekesavond.My.MyProject.Forms.FRM_Matteke = Nothing
        Dim frm As FRM_Matteke = Global.spellekesavond.My.MyProject.Forms.FRM_Matteke
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Starts the program, connects to this machine, and chooses the group and the player.
    ''' </summary>
    Public Function open_tafel(ByVal groep As Integer, ByVal speler As Integer) As FRM_Matteke
        Dim frm As FRM_Matteke = start()
        With frm.Uo_gameplay1.Uo_identiteit1
            .txt_hostname.Text = "127.0.0.1"
            .bt_connect.PerformClick()
            kies(.cb_spel, groep)
            kies(.cb_speler, speler)
        End With
        wacht(Function() frm.Uo_gameplay1.Uo_matteke1.Visible)
        Return frm
    End Function

    Public Sub kies(ByVal lijst As ComboBox, ByVal id As Integer)
        For i As Integer = 0 To lijst.Items.Count - 1
            If CType(lijst.Items(i), list_storeid).Nummer = id Then
                lijst.SelectedIndex = i
                Return
            End If
        Next
        Throw New ArgumentException("no entry " & id)
    End Sub

    ''' <summary>
    ''' The double-click a player makes on a control.
    ''' </summary>
    Public Sub dubbelklik(ByVal control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button that has this text.
    ''' </summary>
    Public Sub antwoord(ByVal knop As String)
        Dim klok As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler klok.Tick, Sub()
                                  For Each venster As Form In Application.OpenForms.Cast(Of Form).ToList()
                                      For Each b As Button In venster.Controls.OfType(Of Button)()
                                          If b.Text.Replace("&", "") = knop Then
                                              klok.Stop()
                                              b.PerformClick()
                                              Return
                                          End If
                                      Next
                                  Next
                              End Sub
        klok.Start()
    End Sub

    Public Function db() As MySqlConnection
        Dim verbinding As New MySqlConnection("Server=127.0.0.1;Database=" & class_MySQL_Connection.f_mysqldb & ";User Id=kaartavond;Password=" & class_MySQL_Connection.ct_mysql_RW_PW)
        verbinding.Open()
        Return verbinding
    End Function

    Public Function waarde(ByVal sql As String, ParamArray waarden() As Object) As Long
        Using verbinding As MySqlConnection = db()
            Return CLng(functies.sql_tabel(verbinding, sql, waarden).Rows(0)(0))
        End Using
    End Function

    ''' <summary>
    ''' The player who has the turn in the group (0 for nobody).
    ''' </summary>
    Public Function aan_zet(ByVal groep As Integer) As Long
        Return waarde("SELECT fk_aan_zet FROM game_party WHERE id_game_party = @g", "@g", groep)
    End Function

    Public Sub uitvoeren(ByVal sql As String, ParamArray waarden() As Object)
        Using verbinding As MySqlConnection = db()
            functies.sql_tabel(verbinding, sql, waarden)
        End Using
    End Sub

    ''' <summary>
    ''' The groups that the tests made; each test removes them, with their players and decks, when it ends.
    ''' </summary>
    Public ReadOnly gemaakte_groepen As New List(Of Integer)

    ''' <summary>
    ''' A group with players P1, P2, ... (the first a moderator), not yet seated; returns their ids.
    ''' </summary>
    Public Function maak_groep(ByVal aantal As Integer, ByRef groep As Integer) As Integer()
        uitvoeren("INSERT INTO game_party (naam_game_party) VALUES (@naam)", "@naam", "groep " & Guid.NewGuid().ToString("N"))
        groep = CInt(waarde("SELECT MAX(id_game_party) FROM game_party"))
        gemaakte_groepen.Add(groep)
        Dim ids(aantal - 1) As Integer
        For i As Integer = 0 To aantal - 1
            uitvoeren("INSERT INTO players (player_naam, is_mod, fk_game_party) VALUES (@naam, @mod, @groep)", "@naam", "P" & (i + 1), "@mod", If(i = 0, 1, 0), "@groep", groep)
            ids(i) = CInt(waarde("SELECT MAX(id_players) FROM players"))
        Next
        Return ids
    End Function

    ''' <summary>
    ''' A dealt table seen by player number ik: the program opens the game (Bepaal volgorde), the
    ''' players then sit P1 at A, P2 at B, ... and the program deals (Delen).
    ''' </summary>
    Public Function gedeelde_tafel(ByVal aantal As Integer, ByVal ik As Integer, ByRef ids() As Integer, ByRef groep As Integer) As FRM_Matteke
        ids = maak_groep(aantal, groep)
        Dim frm As FRM_Matteke = open_tafel(groep, ids(ik - 1))
        Dim openen As spel_openen = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Spel_openen1
        Dim deze_groep As Integer = groep
        wacht(Function() openen.p_game_party = deze_groep)
        openen.bt_bepaal_volgorde.PerformClick()
        For i As Integer = 0 To aantal - 1
            uitvoeren("UPDATE players SET volgorde = @plaats WHERE id_players = @id", "@plaats", i + 1, "@id", ids(i))
        Next
        openen.bt_delen.PerformClick()
        Dim hand As uo_mijn_hand = frm.Uo_gameplay1.Uo_identiteit1.Uo_heartbeat1.Uo_mijn_hand1
        If ik <= 4 Then wacht(Function() hand.pb_kaart13.Visible)
        Return frm
    End Function

    ''' <summary>
    ''' The ids of the given player's cards still in hand, in deal order.
    ''' </summary>
    Public Function kaarten_van(ByVal groep As Integer, ByVal speler As Integer) As List(Of Integer)
        Using verbinding As MySqlConnection = db()
            Return functies.sql_tabel(verbinding, "SELECT fk_kaart FROM game_party_deck WHERE fk_game_party = @g AND fk_player = @p AND nog_in_hand = 1 ORDER BY plaats",
                                      "@g", groep, "@p", speler).Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToList()
        End Using
    End Function
End Module
