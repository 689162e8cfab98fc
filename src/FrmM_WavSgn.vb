' Partial declaration of a Windows form: it declares the designer-created controls, arrays that
' group tabs, text boxes, radio buttons, panels, labels and grids by one, two or three indices,
' plus drawing surfaces and a font, and defines construction and disposal. The constructor runs
' InitializeComponent before anything else, and Dispose frees the component container before
' disposing the base form.
Option Strict On

Imports AS_MSGBOX.MsgBox_jp
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmM_WavSgn
  Inherits System.Windows.Forms.Form

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  Friend WithEvents Lbl_gm0511 As System.Windows.Forms.Label
  Friend WithEvents Pnl_gm5030 As System.Windows.Forms.Panel
  Friend WithEvents Lbl_gm0120 As System.Windows.Forms.Label
  Friend WithEvents Pnl_gm5022 As System.Windows.Forms.Panel
  Friend WithEvents Lbl_gm0512 As System.Windows.Forms.Label
  Friend WithEvents Pnl_gm5023 As System.Windows.Forms.Panel
  Friend WithEvents Lbl_gm0513 As System.Windows.Forms.Label
  Friend WithEvents Tab_htP02 As System.Windows.Forms.TabPage
  Friend WithEvents Pnl_gm0504 As System.Windows.Forms.Panel
  Friend WithEvents Label694 As System.Windows.Forms.Label
  Friend WithEvents Btn_gm0503 As System.Windows.Forms.Button
  Friend WithEvents Cmb_gm0500 As System.Windows.Forms.ComboBox
  Friend WithEvents Btn_gm0502 As System.Windows.Forms.Button
  Friend WithEvents Btn_gm0500 As System.Windows.Forms.Button
  Friend WithEvents Btn_gm0501 As System.Windows.Forms.Button
  Friend WithEvents GridofWave2 As BRARENIX.AEC_GRID

  ''' <summary>
  ''' These Graphics and PictureBox arrays are public, so code outside the form can draw on or reach
  ''' each surface by its index.
  ''' </summary>
  Public Pic_bm() As Graphics
  Public Pic_gm() As PictureBox
  ''' <summary>
  '''  測定ﾊﾟﾗﾒｰﾀのフォーム
  ''' </summary>
  ''' <remarks></remarks>
  Private frmTnm() As FrmM_WavSgn_TnmSgn
  ''' <summary>
  ''' The arrays here are declared without bounds, so each stays Nothing until it is sized with
  ''' ReDim or assigned; indexing one earlier throws a NullReferenceException.
  ''' </summary>
  Private Tab_PWv() As TabPage

  ''' <summary>
  '''  測定ﾊﾟﾗﾒｰﾀ値
  ''' </summary>
  ''' <remarks></remarks>
  Private Txt_Wv(,) As TextBox

  ''' <summary>
  '''  測定ﾊﾟﾗﾒｰﾀｵﾌﾟｼｮﾝFALG
  ''' </summary>
  ''' <remarks></remarks>
  Private Opt_Wv(,) As RadioButton
  Private Pnl_Wv(,) As Panel
  Private Lbl_gm05(,) As Label

  Private Pnl_hat(,,) As Panel
  Private Hat_Tnm() As String
  Private Tab_PgH() As TabPage
  Private Opt_hat() As RadioButton
  ''================================================ START <PSのcntrl
  Private Grid_Wv() As AEC_GRID
  ''================================================ END <PSのcntrl
  Private Lbl_Nmi(,) As Label
  Private Tab_Tnm() As TabControl
  Private moFnt As System.Drawing.Font
  ''' <summary>
  ''' 2011/10/26 最後のLabelはツールストリップのパネルのオーナーとなるStatusStripのインスタンス名
  ''' </summary>
  ''' <remarks></remarks>
  Public ToolStripStatusLabel1 As ToolStripStatusLabel

  Private lst_n As Include.Nami_Joken

  Public Sub New()
    InitializeComponent()
  End Sub

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      ' The component container is released only when disposing is True, not when the call comes
      ' from finalization.
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      ' Placed in Finally so the base form is still disposed even if releasing the components
      ' throws.
      MyBase.Dispose(disposing)
    End Try
  End Sub

End Class
