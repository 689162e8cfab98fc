Imports AS_MSGBOX
Imports System.IO.Path
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This partial class holds only field declarations for the form. Every part of a partial class
    ''' must keep the name FrmM_CalJkn and stay inside Namespace BRARENIX, or the parts will not
    ''' merge. Imports apply only to the file that declares them. Importing System.IO.Path and
    ''' System.Math brings their shared members into scope without qualification in this file only,
    ''' so other parts of the class need their own Imports. Components added to this container are
    ''' disposed when it is disposed. Anything never added to it must be released separately.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Txt_gm0858 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0857 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0856 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm0880 As System.Windows.Forms.Panel
    Friend WithEvents Txt_gm0850 As System.Windows.Forms.TextBox
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Txt_gm0851 As System.Windows.Forms.TextBox
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on, types are written without the System.Windows.Forms prefix. They resolve only
    ''' because that namespace is imported elsewhere, since this file's Imports do not include it.
    ''' Copying these lines into a project without that import stops them compiling.
    ''' </summary>
    Friend WithEvents Pic_gm0801 As PictureBox
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Gpb_gm0718 As GroupBox
    Friend WithEvents Opt_gm0815 As RadioButton
    Friend WithEvents Opt_gm0814 As RadioButton
    Friend WithEvents Tab_P083 As TabPage
    Friend WithEvents Bt_Help0804 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these arrays Private to the class. No size is declared here, so
    ''' each array is Nothing until it is assigned, and reading an element or Length before that
    ''' throws NullReferenceException. The length is fixed by whatever assigns the array, and
    ''' indexing starts at 0. For example, an array built from four text boxes has valid indexes 0
    ''' to 3.
    ''' </summary>
    Dim Txt_gm80() As System.Windows.Forms.TextBox
    Dim Txt_gm82() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The option-button and check-box arrays hold references to the same objects as the named
    ''' fields. Setting Checked through an array element therefore changes the control on the form
    ''' and raises its events just as the named field would.
    ''' </summary>
    Dim Opt_gm85() As System.Windows.Forms.RadioButton
    Dim Opt_gm86() As System.Windows.Forms.RadioButton
    Dim Chk_gm86() As System.Windows.Forms.CheckBox
    Dim Opt_gm83() As System.Windows.Forms.RadioButton
    Dim Txt_Siji() As System.Windows.Forms.TextBox
    Dim Txt_gm84() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like the arrays above, this array of Bitmap is Nothing until assigned, and it is not
    ''' declared WithEvents.
    ''' </summary>
    Dim GcImg0() As Bitmap
    ''' <summary>
    ''' This field is Public and not WithEvents, so code outside the class can replace or read it at
    ''' any time. The class cannot assume it still holds the object the form itself set.
    ''' </summary>
    Public Pic_bm As Graphics
    ''' <summary>
    ''' This field is not WithEvents, so a Handles clause cannot use it. Handlers for the box it
    ''' refers to must be attached with AddHandler. Because it is Public, code outside the class may
    ''' also reassign it.
    ''' </summary>
    Public Pic_gm As PictureBox ' オープン時に指定されたPictureBoxをコピー
    ''' <summary>
    ''' This field is Private and stays Nothing until it is assigned. Any read of its members before
    ''' that throws.
    ''' </summary>
    Dim moFnt As Font
    ''' <summary>
    ''' This field is not among the designer's WithEvents control fields, so nothing in this file
    ''' creates the label it refers to. Until a label is assigned it is Nothing, and setting its
    ''' Text before then throws NullReferenceException.
    ''' </summary>
    Public ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel ' ステータスバー
End Class
