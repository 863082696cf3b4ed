''' <summary>
''' Keeps one player-type string and shows it by highlighting a matching tile among nine DevExpress
''' tiles. SetPlayerType stores the string, then UpdatePlayerType resets every tile to the
''' unselected look and recolours only the tile whose Case matches. At most one tile looks selected,
''' and a value with no matching Case, such as the starting "NONE", leaves all nine unselected.
''' </summary>
Public Class VictimMenuTile
    Dim PlayerType As String = "NONE"

    ''' <summary>
    ''' The tiles exist only after InitializeComponent, so all of them are reset to the unselected
    ''' look after that call.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        UncheckAll()


    End Sub
    ''' <summary>
    ''' Hides five tiles but leaves PlayerType alone, so a hidden tile can still be the selected
    ''' one.
    ''' </summary>
    Public Sub SetVTMenu()
        PS.Visible = False
        RADAR.Visible = False
        FSS.Visible = False
        AIRBORNE.Visible = False
        AIRPLANE.Visible = False

    End Sub


    Public Function getPlayerType() As String


        Return PlayerType

    End Function

    ''' <summary>
    ''' The field must be set before the refresh, because UpdatePlayerType reads it.
    ''' </summary>
    Public Sub SetPlayerType(_PlayerType As String)
        PlayerType = _PlayerType


        UpdatePlayerType()
    End Sub
    Private Sub UpdatePlayerType()

        ' Clearing first stops the previously chosen tile from staying highlighted.
        UncheckAll()
        Select Case PlayerType
            Case "SAT"
                CheckTile(SAT)
            Case "EXT"
                CheckTile(EXT)
            Case "ES"
                CheckTile(ES)
            Case "PS"
                CheckTile(PS)
            Case "RADAR"
                CheckTile(RADAR)
            Case "FSS"
                CheckTile(FSS)
            Case "AIRPLANE"
                CheckTile(AIRPLANE)
            Case "AIRBORNE"
                CheckTile(AIRBORNE)
            Case "GSO"
                CheckTile(GSO)

        End Select

    End Sub
    Private Sub UncheckAll()

        UncheckTile(SAT)
        UncheckTile(ES)
        UncheckTile(PS)
        UncheckTile(RADAR)
        UncheckTile(FSS)
        UncheckTile(GSO)
        UncheckTile(AIRBORNE)
        UncheckTile(EXT)
        UncheckTile(AIRPLANE)

    End Sub

    ''' <summary>
    ''' Uses a SteelBlue fill in both the normal and hovered states, so hovering does not change a
    ''' selected tile.
    ''' </summary>
    Private Sub CheckTile(TileObj As DevExpress.XtraEditors.TileItem)
        TileObj.AppearanceItem.Normal.BackColor = System.Drawing.Color.SteelBlue
        TileObj.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.SteelBlue
        TileObj.AppearanceItem.Hovered.BackColor = System.Drawing.Color.SteelBlue
        TileObj.AppearanceItem.Hovered.BackColor2 = System.Drawing.Color.SteelBlue
        TileObj.AppearanceItem.Normal.BorderColor = System.Drawing.Color.SlateGray
        TileObj.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White

    End Sub
    ''' <summary>
    ''' Uses a white fill with SlateGray text, and only the hovered second colour turns WhiteSmoke.
    ''' </summary>
    Private Sub UncheckTile(TileObj As DevExpress.XtraEditors.TileItem)
        TileObj.AppearanceItem.Normal.BackColor = System.Drawing.Color.White
        TileObj.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.White
        TileObj.AppearanceItem.Hovered.BackColor = System.Drawing.Color.White
        TileObj.AppearanceItem.Hovered.BackColor2 = System.Drawing.Color.WhiteSmoke
        TileObj.AppearanceItem.Normal.BorderColor = System.Drawing.Color.SlateGray
        TileObj.AppearanceItem.Normal.ForeColor = System.Drawing.Color.SlateGray

    End Sub


End Class
