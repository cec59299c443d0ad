Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Xml.Serialization
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is Public so another form can set it after creating this one. It starts False, that is,
    ''' not display-only, until something sets it.
    ''' </summary>
    Public gblnRead_only As Boolean                 '表示専用フラグ
    ''' <summary>
    ''' This starts False.
    ''' </summary>
    Public gblnSetFlag As Boolean                   'フォーカスセットフラグ

#Region "Fキー(使用可否のプロパティー)"

#End Region

    ''' <summary>
    ''' These values are function key numbers: 1 for back, 3 for cancel, 8 for load, 9 for export, 10
    ''' for reset and 12 for confirm. Keys 2, 4, 5, 6, 7 and 11 have no constant here. A Const in
    ''' a class with no access modifier is Private, so these are visible only inside this form.
    ''' </summary>
    Const C_F戻る As Integer = 1
    Const C_F中止 As Integer = 3
    Const C_F初期化 As Integer = 10
    Const C_F読込 As Integer = 8
    Const C_F書出 As Integer = 9
    Const C_F確定 As Integer = 12

End Class
