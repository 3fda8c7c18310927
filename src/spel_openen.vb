Public Class spel_openen
    Public p_game_party As Long = 0

    Private Sub bt_bepaal_volgorde_Click(sender As Object, e As EventArgs) Handles bt_bepaal_volgorde.Click

    End Sub

    Private Sub trackbar_afpakken_Scroll(sender As Object, e As EventArgs) Handles trackbar_afpakken.Scroll

    End Sub

    Private Sub bt_afpakken_Click(sender As Object, e As EventArgs) Handles bt_afpakken.Click

    End Sub

End Class

''' <summary>
''' Entry for list controls. Nummer carries the id, and val1/val2 are optional extra values that
''' default to 0.
''' </summary>
Public Class list_storeid
    Public Nummer As Long
    Public Naam As String
    Public val1 As Long
    Public val2 As Long

    Public Sub New(ByVal p_nummer As Integer, ByVal p_naam As String, Optional l_val1 As Long = 0, Optional l_val2 As Long = 0)
        Me.Nummer = p_nummer
        Me.Naam = p_naam
        Me.val1 = l_val1
        Me.val2 = l_val2
    End Sub

    ''' <summary>
    ''' List controls display an item's ToString, so the entry shows Naam.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Naam
    End Function

End Class
