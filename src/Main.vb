' Windows Forms window class holding string state for the current group, user, subject and card,
' held card values, selections and a private clipboard string. The constructor calls
' InitializeComponent, and Dispose frees the designer component container before the base form.
Imports System.Media
Imports System.Xml.XPath
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Current stuffs
    Private CurrentGroup As String
    ''' <summary>
    ''' These start as empty strings, while CurrentGroup starts as Nothing.
    ''' </summary>
    Private CurrentUser As String = ""
    Private CurrentSubject As String = ""
    Private CurrentCard As String = ""

    'Thread stuffs
    Private LoadStage As Single = 0
    Private FileName As String

    'Creation stuffs
    Private CurrentCreation As Single

    'Closing/Opening
    Private OpeningGroup As String
    Private ClosingGroup As String

    'Hold-Value Stuff
    Private CardTitle, CardInfo, CardContent, CardImage, CardStyle As String
    Private SelectedImage As String
    Private SelectedTextbox As String
    ''' <summary>
    ''' Inside this class, the name Clipboard refers to this field, so the Windows Forms Clipboard
    ''' class needs its full name.
    ''' </summary>
    Private Clipboard As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if disposing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
End Class
