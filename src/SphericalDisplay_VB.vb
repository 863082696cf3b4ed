Imports System
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.Map

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SphericalDisplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Variabile di progettazione necessaria.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Pulire le risorse in uso.
    ''' </summary>
    ''' <param name="disposing">true se le risorse gestite devono essere eliminate, false in caso contrario.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call. On the finalizer path
        ' (disposing False) other objects may already be finalized and must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, and only after the components, so the form's own
        ' handle is released last.
        MyBase.Dispose(disposing)
    End Sub




End Class
