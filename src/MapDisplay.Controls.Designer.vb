Imports DevExpress.XtraMap

Partial Class MapDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ShapefileDataAdapter2 As ShapefileDataAdapter
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ShowSubTrack As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ShowHorizon As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowElevation As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ClearSubtrackButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ShowLink As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NextStep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SingleStep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCINext As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISingleStep As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MapSubTrack As DevExpress.XtraMap.MapControl
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ShowAFootprint As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents AKeepTrack As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AntennaAngle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AClearFootprint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGAntennaAngle As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ShowPlayerID As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Print As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Image As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPrint As DevExpress.XtraLayout.LayoutControlItem

    Public Event CloseEvent As CloseEventEventHandler
    Public Event Interaction As InteractionEventHandler
End Class
