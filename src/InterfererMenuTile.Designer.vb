<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InterfererMenuTile
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.SAT = New DevExpress.XtraEditors.TileItem()
        Me.ES = New DevExpress.XtraEditors.TileItem()
        Me.EXT = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.EESS = New DevExpress.XtraEditors.TileItem()
        Me.HAPS = New DevExpress.XtraEditors.TileItem()
        Me.MOBILE = New DevExpress.XtraEditors.TileItem()
        Me.FS = New DevExpress.XtraEditors.TileItem()
        Me.GSO = New DevExpress.XtraEditors.TileItem()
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
        Me.TileControl1.MaxId = 11
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.TileControl1.Size = New System.Drawing.Size(490, 547)
        Me.TileControl1.TabIndex = 1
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
        Me.EXT.Elements.Add(TileItemElement3)
        Me.EXT.Elements.Add(TileItemElement4)
        Me.EXT.Id = 7
        Me.EXT.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.EXT.Name = "EXT"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.EESS)
        Me.TileGroup3.Items.Add(Me.HAPS)
        Me.TileGroup3.Items.Add(Me.MOBILE)
        Me.TileGroup3.Items.Add(Me.FS)
        Me.TileGroup3.Name = "TileGroup3"
        '
        'EESS
        '
        Me.EESS.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.EESS.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.EESS.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.EESS.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement5.Text = "EESS"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement5.TextLocation = New System.Drawing.Point(0, 20)
        TileItemElement6.AnchorElementIndex = 0
        TileItemElement6.AnchorIndent = 4
        TileItemElement6.AnchorOffset = New System.Drawing.Point(-25, 0)
        TileItemElement6.Text = "Active Radar"
        Me.EESS.Elements.Add(TileItemElement5)
        Me.EESS.Elements.Add(TileItemElement6)
        Me.EESS.Id = 4
        Me.EESS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.EESS.Name = "EESS"
        '
        'HAPS
        '
        TileItemElement7.Text = "HAPS Stations"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.HAPS.Elements.Add(TileItemElement7)
        Me.HAPS.Id = 6
        Me.HAPS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.HAPS.Name = "HAPS"
        '
        'MOBILE
        '
        Me.MOBILE.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.MOBILE.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.MOBILE.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.MOBILE.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement8.Text = "Mobile Stations"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.MOBILE.Elements.Add(TileItemElement8)
        Me.MOBILE.Id = 3
        Me.MOBILE.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.MOBILE.Name = "MOBILE"
        '
        'FS
        '
        Me.FS.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.SlateGray
        Me.FS.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.FS.AppearanceItem.Pressed.BackColor = System.Drawing.Color.SteelBlue
        Me.FS.AppearanceItem.Pressed.Options.UseBackColor = True
        TileItemElement9.Text = "Fixed Service Stations"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.FS.Elements.Add(TileItemElement9)
        Me.FS.Id = 2
        Me.FS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.FS.Name = "FS"
        '
        'GSO
        '
        TileItemElement10.Text = "GSO Satellite"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.GSO.Elements.Add(TileItemElement10)
        Me.GSO.Id = 10
        Me.GSO.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.GSO.Name = "GSO"
        '
        'InterfererMenuTile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 547)
        Me.Controls.Add(Me.TileControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "InterfererMenuTile"
        Me.Text = "InterfererMenuTile"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents SAT As DevExpress.XtraEditors.TileItem
    Friend WithEvents ES As DevExpress.XtraEditors.TileItem
    Friend WithEvents FS As DevExpress.XtraEditors.TileItem
    Friend WithEvents EESS As DevExpress.XtraEditors.TileItem
    Friend WithEvents HAPS As DevExpress.XtraEditors.TileItem
    Friend WithEvents EXT As DevExpress.XtraEditors.TileItem
    Friend WithEvents MOBILE As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup3 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents GSO As DevExpress.XtraEditors.TileItem
End Class
