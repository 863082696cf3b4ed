<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataStorageForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCGMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StoreTXT As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LCIStoreElevation5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ElevationVTVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents AngleGainVTVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents RangeVTVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PositionVTVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LinkBudgetVTVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PositionITIR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ElevationITVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LinkBudgetITVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents AngleGainITVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PositionITVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents RangeITVR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Elevation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AngleAndGain As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LinkBudget As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RangeAndDoppler As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Position As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VTVR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ITIR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ITVR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ITGainHistogram As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ResolutionGain As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VictimElevation As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ResolutionElevation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ElevationITIR As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PFDvsElevationPlot As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCGparameters As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIElevation1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevation2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevation3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationVTVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationITIR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationITVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIAngleGainITVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILinkBudgetITVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPositionITVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationVTVR3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPositionITIR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationVTVR2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILinkBudget As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILinkBudgetVTVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngleGainVTVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAngleGain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRangeDoppler As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPosition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRangeITVR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIResolution As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationVTVR1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationVTVR5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElevationVTVR4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIResolution1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
