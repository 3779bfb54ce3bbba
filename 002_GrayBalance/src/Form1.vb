' Declares the main window's controls, constants and per-form fields for a gray-balance screen,
' and builds and tears down the form. The controls are a print-chart button, a send-table button,
' a label and text box for the selected gray, a group box, a chart-image panel, a lettered grid of
' buttons and a PrintDocument. The constants name the default and centre grid cell, three
' highlight colours, a table layout and a test-chart file. The constructor must run first, and
' Dispose releases the component container before handing off to the base form.
Option Strict On
Option Explicit On 

Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnPrintTestChart As System.Windows.Forms.Button
    Friend WithEvents btnSendDataTable As System.Windows.Forms.Button
    Friend WithEvents lblSelectedGray As System.Windows.Forms.Label
    Friend WithEvents txtSelectedValue As System.Windows.Forms.TextBox
    Friend WithEvents gbGrayBalance As System.Windows.Forms.GroupBox
    Friend WithEvents pnlChartImage As System.Windows.Forms.Panel
    ''' <summary>
    ''' The buttons form a lettered grid, rows A to K, whose lengths run 6, 7, 8, 9, 10, 11, 10, 9,
    ''' 8, 7, 6, giving 91 buttons in all. Row F is the longest, and its sixth button is the middle
    ''' of its 11, which is the cell the centre constant below names. Each field is WithEvents, so
    ''' any handler with a Handles clause follows whichever instance the field currently holds.
    ''' </summary>
    Friend WithEvents btnA1 As System.Windows.Forms.Button
    Friend WithEvents btnA2 As System.Windows.Forms.Button
    Friend WithEvents btnA3 As System.Windows.Forms.Button
    Friend WithEvents btnA4 As System.Windows.Forms.Button
    Friend WithEvents btnA5 As System.Windows.Forms.Button
    Friend WithEvents btnA6 As System.Windows.Forms.Button
    Friend WithEvents btnB1 As System.Windows.Forms.Button
    Friend WithEvents btnB2 As System.Windows.Forms.Button
    Friend WithEvents btnB3 As System.Windows.Forms.Button
    Friend WithEvents btnB4 As System.Windows.Forms.Button
    Friend WithEvents btnB5 As System.Windows.Forms.Button
    Friend WithEvents btnB6 As System.Windows.Forms.Button
    Friend WithEvents btnB7 As System.Windows.Forms.Button
    Friend WithEvents btnC1 As System.Windows.Forms.Button
    Friend WithEvents btnC2 As System.Windows.Forms.Button
    Friend WithEvents btnC3 As System.Windows.Forms.Button
    Friend WithEvents btnC4 As System.Windows.Forms.Button
    Friend WithEvents btnC5 As System.Windows.Forms.Button
    Friend WithEvents btnC6 As System.Windows.Forms.Button
    Friend WithEvents btnC7 As System.Windows.Forms.Button
    Friend WithEvents btnC8 As System.Windows.Forms.Button
    Friend WithEvents btnD1 As System.Windows.Forms.Button
    Friend WithEvents btnD2 As System.Windows.Forms.Button
    Friend WithEvents btnD3 As System.Windows.Forms.Button
    Friend WithEvents btnD4 As System.Windows.Forms.Button
    Friend WithEvents btnD5 As System.Windows.Forms.Button
    Friend WithEvents btnD6 As System.Windows.Forms.Button
    Friend WithEvents btnD7 As System.Windows.Forms.Button
    Friend WithEvents btnD8 As System.Windows.Forms.Button
    Friend WithEvents btnD9 As System.Windows.Forms.Button
    Friend WithEvents btnE1 As System.Windows.Forms.Button
    Friend WithEvents btnE2 As System.Windows.Forms.Button
    Friend WithEvents btnE3 As System.Windows.Forms.Button
    Friend WithEvents btnE4 As System.Windows.Forms.Button
    Friend WithEvents btnE5 As System.Windows.Forms.Button
    Friend WithEvents btnE6 As System.Windows.Forms.Button
    Friend WithEvents btnE7 As System.Windows.Forms.Button
    Friend WithEvents btnE8 As System.Windows.Forms.Button
    Friend WithEvents btnE9 As System.Windows.Forms.Button
    Friend WithEvents btnE10 As System.Windows.Forms.Button
    Friend WithEvents btnF1 As System.Windows.Forms.Button
    Friend WithEvents btnF2 As System.Windows.Forms.Button
    Friend WithEvents btnF3 As System.Windows.Forms.Button
    Friend WithEvents btnF4 As System.Windows.Forms.Button
    Friend WithEvents btnF5 As System.Windows.Forms.Button
    Friend WithEvents btnF6 As System.Windows.Forms.Button
    Friend WithEvents btnF7 As System.Windows.Forms.Button
    Friend WithEvents btnF8 As System.Windows.Forms.Button
    Friend WithEvents btnF9 As System.Windows.Forms.Button
    Friend WithEvents btnF10 As System.Windows.Forms.Button
    Friend WithEvents btnF11 As System.Windows.Forms.Button
    Friend WithEvents btnG1 As System.Windows.Forms.Button
    Friend WithEvents btnG2 As System.Windows.Forms.Button
    Friend WithEvents btnG3 As System.Windows.Forms.Button
    Friend WithEvents btnG4 As System.Windows.Forms.Button
    Friend WithEvents btnG5 As System.Windows.Forms.Button
    Friend WithEvents btnG6 As System.Windows.Forms.Button
    Friend WithEvents btnG7 As System.Windows.Forms.Button
    Friend WithEvents btnG8 As System.Windows.Forms.Button
    Friend WithEvents btnG9 As System.Windows.Forms.Button
    Friend WithEvents btnG10 As System.Windows.Forms.Button
    Friend WithEvents btnH1 As System.Windows.Forms.Button
    Friend WithEvents btnH2 As System.Windows.Forms.Button
    Friend WithEvents btnH3 As System.Windows.Forms.Button
    Friend WithEvents btnH4 As System.Windows.Forms.Button
    Friend WithEvents btnH5 As System.Windows.Forms.Button
    Friend WithEvents btnH6 As System.Windows.Forms.Button
    Friend WithEvents btnH7 As System.Windows.Forms.Button
    Friend WithEvents btnH8 As System.Windows.Forms.Button
    Friend WithEvents btnH9 As System.Windows.Forms.Button
    Friend WithEvents btnI1 As System.Windows.Forms.Button
    Friend WithEvents btnI2 As System.Windows.Forms.Button
    Friend WithEvents btnI3 As System.Windows.Forms.Button
    Friend WithEvents btnI4 As System.Windows.Forms.Button
    Friend WithEvents btnI5 As System.Windows.Forms.Button
    Friend WithEvents btnI6 As System.Windows.Forms.Button
    Friend WithEvents btnI7 As System.Windows.Forms.Button
    Friend WithEvents btnI8 As System.Windows.Forms.Button
    Friend WithEvents btnJ1 As System.Windows.Forms.Button
    Friend WithEvents btnJ2 As System.Windows.Forms.Button
    Friend WithEvents btnJ3 As System.Windows.Forms.Button
    Friend WithEvents btnJ4 As System.Windows.Forms.Button
    Friend WithEvents btnJ5 As System.Windows.Forms.Button
    Friend WithEvents btnJ6 As System.Windows.Forms.Button
    Friend WithEvents btnJ7 As System.Windows.Forms.Button
    Friend WithEvents btnK1 As System.Windows.Forms.Button
    Friend WithEvents btnK2 As System.Windows.Forms.Button
    Friend WithEvents btnK3 As System.Windows.Forms.Button
    Friend WithEvents btnK4 As System.Windows.Forms.Button
    Friend WithEvents btnK5 As System.Windows.Forms.Button
    Friend WithEvents btnK6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Declared WithEvents like the buttons, so handlers bound through Handles pd stay attached if
    ''' a new PrintDocument is assigned to this field.
    ''' </summary>
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument

#Region "定数宣言"
    ''' <summary>
    ''' This is display text while GRAY_BALANCE_CENTER is a control name, yet both refer to the same
    ''' F6 cell, so moving the default cell means changing both strings together.
    ''' </summary>
    Private Const GRAY_BALANCE_DEFAULT As String = "F6(Standard)"
    Private Const GRAY_BALANCE_CENTER As String = "btnF6"

    ''' <summary>
    ''' These colours are kept as raw Integer constants rather than Color values, so a conversion is
    ''' needed wherever a Color is expected.
    ''' </summary>
    Private Const COLOR_SELECTED As Integer = &H7F00FFFF
    Private Const COLOR_MOUSEOVER As Integer = &H7F7F7F7F
    Private Const COLOR_DEFAULT As Integer = &H00000000

    'Table table 要素数
    Private Const PACK_SIZE As Integer = 4
    ''' <summary>
    ''' Each table row has 4 columns, the same count as PACK_SIZE.
    ''' </summary>
    Private Const TABLE_COLUMN As Integer = 4 'テーブル列数
    Private Const TABLE_HEADER_SIZE As Integer = 8
    ''' <summary>
    ''' The offset is defined as the header size, so the body starts right after the header. With a
    ''' header of 8, indices 0 to 7 belong to the header and the first body entry sits at index 8.
    ''' Changing TABLE_HEADER_SIZE moves the body start with it.
    ''' </summary>
    Private Const TABLE_BODY_OFFSET As Integer = TABLE_HEADER_SIZE
    Private Const TABLE_DATA_SIZE As Integer = 8000

    Private Const DATA_DIR As String = "data"
    Private Const FILE_TEST_CHART As String = "TestChart8x5.bmp"
#End Region

#Region "変数宣言"
    ''' <summary>
    ''' These are mutable per-form state with language defaults until assigned: PortName is Nothing,
    ''' while PortNo and PAPER_SIZE_8x5 are 0.
    ''' </summary>
    Private PortName As String
    Private PortNo As Integer
    Private PrnSet As Devmode1.PRINT_SETTING
    Private PAPER_SIZE_8x5 As Integer
#End Region

#Region "変数宣言"
    ''' <summary>
    ''' PrintImage is Nothing until some code assigns it.
    ''' </summary>
    Private PrintImage As Image

    'CoPartのバージョン番号
    Private Const VER_NUM_UPPER As Integer = 0
    Private Const VER_NUM_LOWER As Integer = 50

#End Region

    ''' <summary>
    ''' The constructor calls InitializeComponent before anything else, so the control fields above
    ''' are only filled after this line runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base class Dispose run even if releasing the component
        ' container throws.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched, so the container is released only on an explicit Dispose. The check also
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base form chooses between its managed
            ' and finalizer cleanup in the same way.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
