' Declares the designer-side half of a Windows Forms window for editing vocabulary entries,
' holding the form's controls and a few state fields. The parameterless constructor calls
' InitializeComponent, and Dispose releases the components container before handing off to the
' base form. The fields keep a list of Vocab_Data entries, the entry in focus, a file path, an
' integer position and a changed flag. The controls include text boxes, rich text boxes, a picture
' box with a context menu, status-strip labels and DotNetBar ribbon and button items.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_VocabCreate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents fields below have no initializers, so they stay Nothing until
    ''' InitializeComponent assigns them, and no control may be touched before this call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even when disposing the container
        ' throws, so the window handle is still released.
        Try
            ' When disposing is False the call comes from finalization, and managed objects are
            ' left alone; components may also be Nothing if no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other half of this partial class bind to these
    ''' controls, and the binding follows whichever instance is assigned to the field.
    ''' </summary>
    Friend WithEvents txt_Vocab As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_picword As System.Windows.Forms.PictureBox
    Friend WithEvents txb_Word As System.Windows.Forms.TextBox
    Friend WithEvents txb_Meaning As System.Windows.Forms.TextBox
    Friend WithEvents Textbox_Conversation As System.Windows.Forms.RichTextBox
    Friend WithEvents Txb_Explanations As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' This context menu and its single menu item hold no handlers here, so any action comes from a
    ''' Handles clause elsewhere in the class.
    ''' </summary>
    Friend WithEvents ContextDeletePicture As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMI_PictureDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip_Vocab As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip_Word As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip_Meaning As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Office2007StartButton3 As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents ItemContainer10 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer11 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer12 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer13 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents lb_sponser_open_file As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer15 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem68 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem69 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer32 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents GalleryContainer3 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem199 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem31 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem32 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' These status labels are plain ToolStripStatusLabel controls whose Text values are set
    ''' outside this file.
    ''' </summary>
    Friend WithEvents Label_No As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tool1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tool2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tool_VocabTotal As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tool3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tool_No As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Button_Frist keeps its spelling as declared, and any Handles clause has to match it exactly.
    ''' </summary>
    Friend WithEvents Button_Frist As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Button_Last As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Button_AddNewVocab As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents Label_filename As DevComponents.DotNetBar.LabelItem

#Region "Member"
    ''' <summary>
    ''' A class-level Dim is Private, and Doy starts as Nothing with no fixed type.
    ''' </summary>
    Dim Doy As Object
    ''' <summary>
    ''' The reference fields start as Nothing until assigned, currentPosition starts at 0 and
    ''' dirtyForm starts False, so code that reads them before setup gets these defaults.
    ''' </summary>
    Private Vocab As List(Of Vocab_Data)
    Private currentVocab As Vocab_Data
    Private currentFilePath As String
    Private currentPosition As Integer
    Private dirtyForm As Boolean
#End Region

End Class
