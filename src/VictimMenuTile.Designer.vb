<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VictimMenuTile
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.SAT = New DevExpress.XtraEditors.TileItem()
        Me.ES = New DevExpress.XtraEditors.TileItem()
        Me.EXT = New DevExpress.XtraEditors.TileItem()
        Me.GSO = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.PS = New DevExpress.XtraEditors.TileItem()
        Me.AIRBORNE = New DevExpress.XtraEditors.TileItem()
        Me.RADAR = New DevExpress.XtraEditors.TileItem()
        Me.FSS = New DevExpress.XtraEditors.TileItem()
        Me.AIRPLANE = New DevExpress.XtraEditors.TileItem()
        Me.SuspendLayout()
        '
        'TileControl1
        '
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.SlateGray
        Me.TileControl1.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.SlateGray
        Me.TileControl1.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.SlateGray
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White
        Me.TileControl1.AppearanceItem.Normal.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileControl1.BackColor = System.Drawing.Color.White
        Me.TileControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.Groups.Add(Me.TileGroup3)
        Me.TileControl1.IndentBetweenGroups = 20
        Me.TileControl1.IndentBetweenItems = 5
        Me.TileControl1.ItemSize = 100
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.MaxId = 10
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.TileControl1.Size = New System.Drawing.Size(490, 534)
        Me.TileControl1.TabIndex = 0
        Me.TileControl1.Text = "TileControl1"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.SAT)
        Me.TileGroup1.Items.Add(Me.ES)
        Me.TileGroup1.Items.Add(Me.EXT)
        Me.TileGroup1.Items.Add(Me.GSO)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "TileGroup1"
        '
        'SAT
        '
        Me.SAT.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.SAT.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.SAT.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.SAT.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement1.Text = "Satellite"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.SAT.Elements.Add(TileItemElement1)
        Me.SAT.Id = 0
        Me.SAT.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.SAT.Name = "SAT"
        '
        'ES
        '
        Me.ES.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.ES.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.ES.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.ES.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement2.Text = "Earth Station"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.ES.Elements.Add(TileItemElement2)
        Me.ES.Id = 1
        Me.ES.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.ES.Name = "ES"
        '
        'EXT
        '
        TileItemElement3.Text = "Spacecraft"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement3.TextLocation = New System.Drawing.Point(0, 20)
        TileItemElement4.AnchorElementIndex = 0
        TileItemElement4.AnchorIndent = 4
        TileItemElement4.AnchorOffset = New System.Drawing.Point(-15, 0)
        TileItemElement4.Text = "[External File]"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.EXT.Elements.Add(TileItemElement3)
        Me.EXT.Elements.Add(TileItemElement4)
        Me.EXT.Id = 7
        Me.EXT.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.EXT.Name = "EXT"
        '
        'GSO
        '
        Me.GSO.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.GSO.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.GSO.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.GSO.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement5.Text = "GSO Satellite"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.GSO.Elements.Add(TileItemElement5)
        Me.GSO.Id = 2
        Me.GSO.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.GSO.Name = "GSO"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.PS)
        Me.TileGroup3.Items.Add(Me.AIRBORNE)
        Me.TileGroup3.Items.Add(Me.AIRPLANE)
        Me.TileGroup3.Items.Add(Me.RADAR)
        Me.TileGroup3.Items.Add(Me.FSS)
        Me.TileGroup3.Name = "TileGroup3"
        '
        'PS
        '
        Me.PS.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.PS.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.PS.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.PS.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement6.AnchorIndent = 4
        TileItemElement6.Text = "EESS Sensor"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement6.TextLocation = New System.Drawing.Point(0, 20)
        TileItemElement7.AnchorElementIndex = 0
        TileItemElement7.AnchorOffset = New System.Drawing.Point(-25, 0)
        TileItemElement7.Text = "[Active or Passive]"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.PS.Elements.Add(TileItemElement6)
        Me.PS.Elements.Add(TileItemElement7)
        Me.PS.Id = 4
        Me.PS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.PS.Name = "PS"
        '
        'AIRBORNE
        '
        Me.AIRBORNE.AppearanceItem.Selected.BackColor = System.Drawing.Color.SteelBlue
        Me.AIRBORNE.AppearanceItem.Selected.Options.UseBackColor = True
        TileItemElement8.Text = "Airborne"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement8.TextLocation = New System.Drawing.Point(0, 20)
        TileItemElement9.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Bottom
        TileItemElement9.AnchorElementIndex = 0
        TileItemElement9.AnchorIndent = 4
        TileItemElement9.AnchorOffset = New System.Drawing.Point(10, 0)
        TileItemElement9.Text = "Radar"
        Me.AIRBORNE.Elements.Add(TileItemElement8)
        Me.AIRBORNE.Elements.Add(TileItemElement9)
        Me.AIRBORNE.Id = 5
        Me.AIRBORNE.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.AIRBORNE.Name = "AIRBORNE"
        '
        'RADAR
        '
        Me.RADAR.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.RADAR.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.RADAR.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.RADAR.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement10.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Left
        TileItemElement10.AnchorIndent = 4
        TileItemElement10.AnchorOffset = New System.Drawing.Point(5, 0)
        TileItemElement10.Text = "Terrestrial"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement10.TextLocation = New System.Drawing.Point(0, 20)
        TileItemElement11.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Bottom
        TileItemElement11.AnchorElementIndex = 0
        TileItemElement11.AnchorIndent = 4
        TileItemElement11.AnchorOffset = New System.Drawing.Point(20, 0)
        TileItemElement11.Text = "Radar"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.RADAR.Elements.Add(TileItemElement10)
        Me.RADAR.Elements.Add(TileItemElement11)
        Me.RADAR.Id = 3
        Me.RADAR.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.RADAR.Name = "RADAR"
        '
        'FSS
        '
        TileItemElement12.Text = "Fixed Service Station"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.FSS.Elements.Add(TileItemElement12)
        Me.FSS.Id = 8
        Me.FSS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.FSS.Name = "FSS"
        '
        'AIRPLANE
        '
        TileItemElement13.Text = "Aircraft"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.AIRPLANE.Elements.Add(TileItemElement13)
        Me.AIRPLANE.Id = 9
        Me.AIRPLANE.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.AIRPLANE.Name = "AIRPLANE"
        '
        'VictimMenuTile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 534)
        Me.Controls.Add(Me.TileControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "VictimMenuTile"
        Me.Text = "VictimMenuTile"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents SC As DevExpress.XtraEditors.TileItem
    Friend WithEvents ES As DevExpress.XtraEditors.TileItem
    Friend WithEvents PS As DevExpress.XtraEditors.TileItem
    Friend WithEvents AIRBORNE As DevExpress.XtraEditors.TileItem
    Friend WithEvents SAT As DevExpress.XtraEditors.TileItem
    Friend WithEvents EXT As DevExpress.XtraEditors.TileItem
    Friend WithEvents GSO As DevExpress.XtraEditors.TileItem
    Friend WithEvents RADAR As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup3 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents FSS As DevExpress.XtraEditors.TileItem
    Friend WithEvents AIRPLANE As DevExpress.XtraEditors.TileItem
End Class
