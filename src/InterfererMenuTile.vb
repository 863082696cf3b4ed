''' <summary>
''' Keeps one selected player-type string and shows it on a set of DevExpress tile items: the
''' matching tile is painted steel blue with white text, and every other tile is painted white.
''' SetPlayerType stores the string and then repaints every tile. The constructor paints all tiles
''' unselected after InitializeComponent, which has to run first because it creates the tiles.
''' SetIRMenu hides four of the tiles.
''' </summary>
Public Class InterfererMenuTile
    ''' <summary>
    ''' "NONE" matches no Case in UpdatePlayerType, so in this starting state no tile is
    ''' highlighted.
    ''' </summary>
    Private PlayerType As String = "NONE"

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        UncheckAll()
    End Sub
    ''' <summary>
    ''' Only visibility changes here; PlayerType stays as it is, so a hidden tile can still be the
    ''' stored selection.
    ''' </summary>
    Public Sub SetIRMenu()


        MOBILE.Visible = False
        HAPS.Visible = False
        EESS.Visible = False
        FS.Visible = False
    End Sub
    Public Function getPlayerType() As String
        Return PlayerType
    End Function
    Public Sub SetPlayerType(_PlayerType As String)
        PlayerType = _PlayerType
        UpdatePlayerType()
    End Sub
    Private Sub UpdatePlayerType()
        ' Clearing every tile before checking one means at most one tile is highlighted, and a
        ' string that matches no Case leaves them all white.
        UncheckAll()
        Select Case PlayerType
            Case "SAT"
                CheckTile(Me.SAT)
            Case "EXT"
                CheckTile(Me.EXT)
            Case "GSO"
                CheckTile(Me.GSO)
            Case "ES"
                CheckTile(Me.ES)
            Case "EESS"
                CheckTile(Me.EESS)
            Case "MOBILE"
                CheckTile(Me.MOBILE)
            Case "FS"
                CheckTile(Me.FS)
            Case "HAPS"
                CheckTile(Me.HAPS)


        End Select
    End Sub

    Private Sub UncheckAll()
        UncheckTile(SAT)
        UncheckTile(EXT)
        UncheckTile(ES)
        UncheckTile(GSO)
        UncheckTile(EESS)
        UncheckTile(MOBILE)
        UncheckTile(FS)
        UncheckTile(HAPS)
    End Sub
    Private Sub CheckTile(TileObj As DevExpress.XtraEditors.TileItem)
        TileObj.AppearanceItem.Normal.BackColor = Color.SteelBlue
        TileObj.AppearanceItem.Normal.BackColor2 = Color.SteelBlue
        TileObj.AppearanceItem.Hovered.BackColor = Color.SteelBlue
        TileObj.AppearanceItem.Hovered.BackColor2 = Color.SteelBlue
        TileObj.AppearanceItem.Normal.BorderColor = Color.SlateGray
        TileObj.AppearanceItem.Normal.ForeColor = Color.White
    End Sub
    Private Sub UncheckTile(TileObj As DevExpress.XtraEditors.TileItem)
        TileObj.AppearanceItem.Normal.BackColor = Color.White
        TileObj.AppearanceItem.Normal.BackColor2 = Color.White
        TileObj.AppearanceItem.Hovered.BackColor = Color.White
        ' The second hover colour differs from the first, so an unselected tile shows a
        ' white-to-WhiteSmoke hover instead of plain white.
        TileObj.AppearanceItem.Hovered.BackColor2 = Color.WhiteSmoke
        TileObj.AppearanceItem.Normal.BorderColor = Color.SlateGray
        TileObj.AppearanceItem.Normal.ForeColor = Color.SlateGray
    End Sub
End Class
