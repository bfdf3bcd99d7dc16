' Declares the state and controls of a Windows Forms window. Field initializers run first, then
' the constructor calls InitializeComponent to build the controls. Dispose releases the components
' container before the base form disposes itself.
Option Explicit On
Option Infer On

Imports System
Imports System.Diagnostics
Imports System.IO.Ports

Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Xml.XPath
Imports System.Net.Sockets


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields without an As clause are typed Object, because Option Infer applies only to local
    ''' variables, so these hold boxed Integers.
    ''' </summary>
    Dim CleanRepeats = 0
    Dim DarkDesign = 0
    Dim DrawMaxClockOnce As Object = 0
    Dim FontArt As Object = 0
    Dim insideReadingFeed As Object
    Dim formMoved As String = ""
    Dim minSlower = 0
    Dim minSlower2 = 0
    Dim minSlower3 = 0
    Dim onStartup = 1
    Dim receiveOk = 0
    Dim refreshCnt = 0
    ''' <summary>
    ''' Set once when the form is created, as an unpadded minute: at 10:07 it holds "7", not "07".
    ''' </summary>
    Dim refreshLastMin As String = Now.Minute.ToString()
    Dim thisURL As String
    Dim windowMax = 0
    Dim windowMaxInit = 0
    ''' <summary>
    ''' These three have neither a type nor an initial value, so they are Nothing until assigned.
    ''' </summary>
    Dim gcR
    Dim gcG
    Dim gcB

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing a component
        ' throws.
        Try
            ' When disposing is False, as on the finalizer path, managed components are not
            ' touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses, and assigning a new control to one
    ''' of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can use these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Size_Measure As System.Windows.Forms.PictureBox
    Friend WithEvents Verlauf As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tabBegin As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents mirror3 As System.Windows.Forms.Label
    Friend WithEvents mirror4 As System.Windows.Forms.Label
    Friend WithEvents mirror5 As System.Windows.Forms.Label
    Friend WithEvents Timer13 As System.Windows.Forms.Timer

End Class
