Imports Gold_TimeOff.workIni
Imports WMPLib

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Designer-created components go here; Dispose releases them only when this is non-null.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public pcverze As String = "7.0"
    ''' <summary>
    ''' Built from the application's directory when the field initializes, so set.ini is read from
    ''' beside the executable.
    ''' </summary>
    Public ini As New IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    Public oznaceniprogramu As String = "5570"
    Public aktivováno As SByte = -1
    Public Aktualizovat As SByte = -1
    Public actPointPage As String = "http://miniaplikace.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://downloads.example/aktivace/GTO_70"
    Public timOProgramu_ID_mess As Integer = 0
    Dim setGraphicsEffects As Boolean = True
    Dim vyvoláníNeaktivace As Boolean = False
    ''' <summary>
    ''' VB gives the upper bound, so this holds 11 entries, indices 0 to 10.
    ''' </summary>
    Dim AktivníÚloha(10) As String
    ''' <summary>
    ''' The first NextValue call on a processor-time counter returns 0, so only later samples are
    ''' meaningful.
    ''' </summary>
    Private m_PerformanceCounter As New PerformanceCounter("Processor", "% Processor Time", "_Total")

    Private AxWindowsMediaPlayer1 As New WindowsMediaPlayer
    Public iniTask As New IniReader(My.Application.Info.DirectoryPath & "\Task.ini")
    Dim povolitStart As Boolean = True
    Public netverze As String
    Dim processStart As Process
    ''' <summary>
    ''' A handle from CreateWaitableTimer stays open until it is passed to CloseHandle.
    ''' </summary>
    Private timerHandle As IntPtr

    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal Msg As UInteger, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    Private Declare Function CreateWaitableTimer Lib "kernel32" (ByVal lpTimerAttributes As IntPtr, ByVal bManualReset As Boolean, ByVal lpTimerName As String) As IntPtr
    ''' <summary>
    ''' In Win32 a negative pDueTime is a relative delay in 100-nanosecond units and a positive one
    ''' is an absolute time; lPeriod 0 makes the timer fire once.
    ''' </summary>
    Private Declare Function SetWaitableTimer Lib "kernel32" (ByVal hTimer As IntPtr, ByRef pDueTime As Long, ByVal lPeriod As Integer, ByVal pfnCompletionRoutine As TimerCompleteDelegate, ByVal lpArgToCompletionRoutine As IntPtr, ByVal fResume As Boolean) As Boolean
    ''' <summary>
    ''' A completion routine given to SetWaitableTimer runs only while this thread is in an
    ''' alertable wait, such as SleepEx with bAlertable True.
    ''' </summary>
    Private Declare Function SleepEx Lib "kernel32" (ByVal dwMilliseconds As UInteger, ByVal bAlertable As Boolean) As UInteger
    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' Field initializers run before this body, so the ini readers, counter and player exist before
    ''' InitializeComponent creates controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes base disposal run even if disposing the components throws.
        Try
            ' Managed components are released only on explicit disposal, never from the finalizer
            ' path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
