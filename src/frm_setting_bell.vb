' Declares the controls and private form-level fields of a designer-generated partial Windows
' Forms class: check boxes, buttons, labels and an embedded ActiveX player control.
Imports System.Data.OleDb
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses can bind to their events, and
    ''' assigning a new control to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents chb_voices3 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_voices2 As System.Windows.Forms.CheckBox
    Friend WithEvents chb_voices1 As System.Windows.Forms.CheckBox
    Friend WithEvents btn_cal As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents lbl_day_en As System.Windows.Forms.Label
    Friend WithEvents lbl_day_copy As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btn_stop As System.Windows.Forms.Button
    Friend WithEvents AxVLCPlugin21 As AxAXVLC.AxVLCPlugin2

    ''' <summary>
    ''' These strings start as Nothing and ret starts at 0 until some member assigns them.
    ''' </summary>
    Private select_ As String
    Private select_2 As String
    Private ret As Long
    Private mp3file As String
    Private page1 As String
    Private page2 As String

End Class
