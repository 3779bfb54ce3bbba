' Holds the constants and form-wide state for the printer log form: designer components, log file
' name prefixes, and the monitor-logging settings, CSV writer, counter and stopwatch that the
' class's methods share.
Option Strict On

Imports System.Threading
Imports DS2WTools.CX2WProtocol

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrinterLog_DS820
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region "CONST definitions"
    Private Const REQ_CURRENT_LOG As Integer = -1
    Private Const BUFFER_SIZE As Integer = 512



    Private Const CWD_RESERVE_NAME = "(Hi-Density)"
    Private Const LOGFILE_HEADER As String = "DP-DS820Log_"
    ''' <summary>
    ''' This prefix differs from LOGFILE_HEADER, so monitor log files are named apart from regular
    ''' log files.
    ''' </summary>
    Private Const MONITOR_LOGFILE_HEADER As String = "DP-DS820MonitorLog_"


#End Region

#Region "Local valiables for Form1"
    Public stLogInfoData As LogInfoStruct
    Public sCurRecPos As Integer
    Public sbErrLogMode As Boolean

    Private csvMonLogFile As New CSVFileIO

    Private sMonPrmInterval As Integer
    Private sMonPrmRepeatType As DlgMonitorConfig.MonRepeatType
    Private sMonPrmRepeatTime As Integer
    Private sMonPrmFilepath As String
    Private sMonPrmFilename As String
    Private sMonMeasCount As Integer

    ''' <summary>
    ''' Declared with Dim, so this is a private field, and it stays Nothing until a Stopwatch is
    ''' assigned.
    ''' </summary>
    Dim sMonStopWatch As System.Diagnostics.Stopwatch
#End Region
End Class
