' Partial form class that declares public state fields and holds the constructor and disposal
' logic for the form's designer-created components.
Imports System.Drawing.Printing
Imports System.Math
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Bound 31 gives 32 slots, indices 0 to 31, so day numbers 1 to 31 can be used as indices
    ''' directly.
    ''' </summary>
    Public monthday(31) As Integer
    ''' <summary>
    ''' Bound 40 gives 41 slots; the next three arrays use the same bound.
    ''' </summary>
    Public timeofday(40) As Integer
    Public levelofday(40) As Integer
    Public str_timeofday(40) As String
    Dim firstpush As DateTime = Now
    Public strData As String
    Public Customlan As Integer
    Public portcomname As String
    Public enable_tcrit As Integer
    Public pumpflag As Integer
    Public str_time As String
    Public lc As Integer
    ''' <summary>
    ''' Calibration stopwatch in seconds, counted in tenths; Decimal keeps each 0.1 exact.
    ''' </summary>
    Public czasek As Decimal
    Public state_timer4 As Integer
    Public m_seconds As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
