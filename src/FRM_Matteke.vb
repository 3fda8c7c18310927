''' <summary>
''' Game window. It holds the players, turn order and game state as public fields that other code
''' reads and sets, and it hosts the uo_gameplay board control.
''' </summary>
Public Class FRM_Matteke

    Public b_laaste_kaart_op_tafel As Boolean = False
    Public b_ben_ik_moderator As Boolean = False
    Public b_is_met_pisser As Boolean = False
    Public b_are_we_connected As Boolean = False
    Private timer1_ticks_gameplay As Int64 = 0 ' nodig om te weten welke timer timer1 heeft afgerond om geblokeert te worden
    Private timer1_ticks_heartbeat As Int64 = 0 ' nodig om te weten welke timer timer1 heeft afgerond om geblokeert te worden

    ''' <summary>
    ''' Six name slots with placeholder values until real names are assigned.
    ''' </summary>
    Public p_username1 As String = "User1"
    Public p_username2 As String = "User2"
    Public p_username3 As String = "User3"
    Public p_username4 As String = "User4"
    Public p_username5 As String = "User5"
    Public p_username6 As String = "User6"

    Public p_is_proper_matteke As Boolean = True
    Public p_is_5_spelers As Boolean = True


    Public p_wie_moet_starten As Int16 = 0
    'maak ruimte om de mooi globale variabelen uit 1.0 in te vullen
    Public p_wie_is_aan_zet As Int16 = 0
    Public wie_is_player_A As Int16 = 0
    Public wie_is_player_B As Int16 = 0
    Public wie_is_player_C As Int16 = 0
    Public wie_is_player_D As Int16 = 0
    Public p_zet_teller As Int16 = 0
    ''' <summary>
    ''' Starts True, so the form counts as initialising until other code clears the flag.
    ''' </summary>
    Public p_are_we_initialising As Boolean = True
    Public titel_text As String = "4: Steeds ons matteke zult gij eren"


#Region "Public properties"

    ''' <summary>
    ''' Declared as Object; wie_ben_ik_number holds the numeric form.
    ''' </summary>
    Public wie_ben_ik_string As Object = ""
    Public wie_ben_ik_number As Int16 = 0

#End Region

End Class
