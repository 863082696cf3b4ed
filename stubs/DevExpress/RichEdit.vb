' Stands in for DevExpress.XtraRichEdit (the rich text editor control), with the members the program
' uses: RichEditControl on Windows Forms' RichTextBox, its Document (Text, AppendText,
' BeginUpdate/EndUpdate, DefaultCharacterProperties.FontName/FontSize), SaveDocument as RTF and
' ShowPrintDialog, which prints the text through a PrintDocument; and for
' DevExpress.XtraReports.ReportGeneration.ReportGenerator, a component a form designer places.
Imports System.Drawing.Printing

Namespace Global.DevExpress.XtraRichEdit

    Public Enum DocumentFormat
        Rtf
    End Enum

    Public Class RichEditControl
        Inherits RichTextBox

        Public ReadOnly Property Document As Document

        Public Sub New()
            Document = New Document(Me)
        End Sub

        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            SaveFile(fileName, RichTextBoxStreamType.RichText)
        End Sub

        ''' <summary>Asks for a printer and prints the text, line by line, in the control's font.</summary>
        Public Sub ShowPrintDialog()
            Dim textLines As String() = Lines
            Dim index As Integer = 0
            Using doc As New PrintDocument, dlg As New PrintDialog
                AddHandler doc.BeginPrint, Sub(s, e) index = 0
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim lineHeight As Single = Font.GetHeight(e.Graphics)
                        Dim y As Single = e.MarginBounds.Top
                        While index < textLines.Length AndAlso y + lineHeight <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(textLines(index), Font, Brushes.Black, e.MarginBounds.Left, y)
                            y += lineHeight
                            index += 1
                        End While
                        e.HasMorePages = index < textLines.Length
                    End Sub
                dlg.Document = doc
                If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
            End Using
        End Sub
    End Class

    ''' <summary>The control's text; appends made between BeginUpdate and EndUpdate are added at once.</summary>
    Public Class Document
        Private ReadOnly owner As RichEditControl
        Private ReadOnly pending As New System.Text.StringBuilder
        Private updates As Integer

        Public ReadOnly Property DefaultCharacterProperties As CharacterProperties

        Friend Sub New(owner As RichEditControl)
            Me.owner = owner
            DefaultCharacterProperties = New CharacterProperties(owner)
        End Sub

        Public Property Text As String
            Get
                Return owner.Text & pending.ToString()
            End Get
            Set(value As String)
                pending.Clear()
                owner.Text = value
            End Set
        End Property

        Public Sub AppendText(text As String)
            If updates > 0 Then pending.Append(text) Else owner.AppendText(text)
        End Sub

        Public Sub BeginUpdate()
            updates += 1
        End Sub

        Public Sub EndUpdate()
            updates = Math.Max(0, updates - 1)
            If updates = 0 AndAlso pending.Length > 0 Then
                owner.AppendText(pending.ToString())
                pending.Clear()
            End If
        End Sub
    End Class

    ''' <summary>The font of text that has no font of its own: here, the whole control's font.</summary>
    Public Class CharacterProperties
        Private ReadOnly owner As Control

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property FontName As String
            Get
                Return owner.Font.Name
            End Get
            Set(value As String)
                owner.Font = New Font(value, owner.Font.SizeInPoints, owner.Font.Style)
            End Set
        End Property

        Public Property FontSize As Single
            Get
                Return owner.Font.SizeInPoints
            End Get
            Set(value As Single)
                owner.Font = New Font(owner.Font.FontFamily, value, owner.Font.Style)
            End Set
        End Property
    End Class

End Namespace

Namespace Global.DevExpress.XtraReports.ReportGeneration

    ''' <summary>A component the form designer places on a form; the program makes no call on it.</summary>
    Public Class ReportGenerator
        Inherits System.ComponentModel.Component

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
