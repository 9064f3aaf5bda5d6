' Declares the fields of a partial Windows Forms class: DotNetBar ribbon items, standard labels
' and menu items, and the private working state of the window, made of integer counters, string
' buffers, late-bound objects, a list of Vocab_Data entries with a current entry, path, position,
' flag and random generator. No field is initialized where it is declared, so each one holds its
' type's default until other code assigns it. The control fields are Friend WithEvents, so Handles
' clauses in this class bind to whatever object each field holds at the moment.
Imports DevComponents
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports System.ComponentModel

Imports System.Drawing.Drawing2D

Imports Microsoft.Win32

Imports System.Threading

Imports System.Media

Imports System.Data.OleDb


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer owns components added to it, so disposing the container also disposes them.
    ''' The field is Nothing until something creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes a Handles clause follow the object stored in the field. Assigning a new
    ''' ButtonItem moves the handlers to it, and assigning Nothing detaches them. Friend opens the
    ''' field to the whole assembly, not only to this form.
    ''' </summary>
    Friend WithEvents ButtonItem60 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem61 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem62 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem63 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem64 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem65 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem66 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem67 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem93 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem94 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' An ItemContainer is a DotNetBar item that groups and lays out other items, whereas a
    ''' ButtonItem is a single item that can be clicked.
    ''' </summary>
    Friend WithEvents ItemContainer16 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem95 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem96 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem97 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem98 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem99 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem100 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem101 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem102 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem103 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem104 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer17 As DevComponents.DotNetBar.ItemContainer
    ''' <summary>
    ''' This is the DotNetBar application button drawn in the Office 2007 style. It is declared
    ''' WithEvents like the other items, so its events bind the same way.
    ''' </summary>
    Friend WithEvents Office2007StartButton4 As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents ItemContainer19 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer20 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer21 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem105 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem106 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem107 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem108 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem109 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem110 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem111 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem112 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem113 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem114 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer28 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem115 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem116 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem117 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem118 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem119 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem120 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem121 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem122 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem123 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem124 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer29 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem125 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem126 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem127 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem128 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem129 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem130 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem131 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem132 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem133 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem134 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer30 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem135 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem136 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem137 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem138 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem139 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem140 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem141 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem142 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem143 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem144 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer31 As DevComponents.DotNetBar.ItemContainer
    ''' <summary>
    ''' bt_1_2_1 breaks the ButtonItemN naming. Renaming it, or any WithEvents field, means renaming
    ''' it in every Handles clause that names it.
    ''' </summary>
    Friend WithEvents bt_1_2_1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem68 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' These fields are standard Windows Forms types rather than DotNetBar items, so they raise
    ''' their events through the ToolStrip model.
    ''' </summary>
    Friend WithEvents TSMI_AH_FontChang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Label_filename As System.Windows.Forms.Label
    Friend WithEvents Label_NoVocab As System.Windows.Forms.Label
    Friend WithEvents ShowHeadTitleTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideTool2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTool2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip pops up only when it is assigned to a control's ContextMenuStrip property
    ''' or shown explicitly.
    ''' </summary>
    Friend WithEvents ContextFileNameHide As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


#Region "BIEN DO PHAN TU'**********************************"
    ''' <summary>
    ''' Dim at class level declares a Private field. Integer fields start at 0. String fields start
    ''' as Nothing, so reading Length on The_Text before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Dim The_Time As Integer         'Biến đếm thời gian
    Dim The_time1 As Integer
    Dim mistakes_Count As Integer
    Dim Curent_Char As Integer
    ''' <summary>
    ''' In VB.NET the As clause covers every name in the list, so intTime and intTime1 are both
    ''' Integer and both start at 0.
    ''' </summary>
    Dim intTime, intTime1 As Integer
    Dim The_Text As String

    ''' <summary>
    ''' This second group is stored apart from the first, so changing The_Time leaves The_Time2
    ''' unchanged, and the same holds for each pair.
    ''' </summary>
    Dim The_Time2 As Integer
    Dim mistakes_Count2 As Integer
    Dim Curent_Char2 As Integer
    Dim The_Text2 As String

    Dim aa As String
    Dim TXT As String
    ''' <summary>
    ''' Doy_Sound and Void_W are typed As Object, so member calls on them are late-bound. They
    ''' compile only with Option Strict Off, and a wrong member name fails at runtime with
    ''' MissingMemberException.
    ''' </summary>
    Dim Doy_Sound As Object
    Dim Void_W As Object
    Dim voic_value As Double
    Dim plus As Integer
    ''' <summary>
    ''' Point is a structure, so poiw starts as (0, 0), is never Nothing, and assigning it copies
    ''' the value.
    ''' </summary>
    Dim poiw As Point
    Dim hei_M As Integer
    Dim hei_L As Integer
    Dim namefile As String

#End Region


    ''' <summary>
    ''' Vocab is Nothing until a New List is assigned, and calling Add, Count or an index on it
    ''' before then throws NullReferenceException. Once it holds items, valid indexes run from 0 to
    ''' Count - 1, so a list of 5 accepts 0 through 4.
    ''' </summary>
    Dim Vocab As List(Of Vocab_Data)
    ''' <summary>
    ''' Biến lưu truũ đối tuởng VocabData
    ''' </summary>
    ''' <remarks></remarks>
    Dim currentVocab As Vocab_Data

    ''' <summary>
    ''' Biến lưu truữ đường dẫn hiện tại của danh sách từ vưụng
    ''' </summary>
    ''' <remarks></remarks>
    Dim currentFilePath As String

    ''' <summary>
    ''' Biến lưu truữ vị trí hiện tại của danh sách từ vưụng
    ''' </summary>
    ''' <remarks></remarks>
    Dim currentPosition As Integer

    ''' <summary>
    ''' Biến cờ cho biết form có được thay đổi và lưu gi không
    ''' </summary>
    ''' <remarks></remarks>
    Dim dirtyForm As Boolean

    ''' <summary>
    '''  Đối tuợng số ngẫu nhiên dùng cho việc random 1 từ
    ''' </summary>
    Dim rand As Random

    ''' <summary>
    ''' number_rand is Object, so a number stored in it is boxed. An Integer 3 put here comes back
    ''' as Object and needs CInt before use as a list index when Option Strict is On.
    ''' </summary>
    Dim number_rand As Object

End Class
