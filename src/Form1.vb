Imports System.Security.Cryptography
Imports Microsoft.SqlServer
Imports System.IO
Imports System.IO.Compression
Imports System.IO.Directory
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Kept at class level so one reader can be shared by several handlers of the form; it stays
    ''' open until it is disposed.
    ''' </summary>
    Private _fileleer As IO.StreamReader

    ''' <summary>
    ''' These are bit flags combined with Or for fsModifiers. For example, MOD_ALT Or MOD_CONTROL =
    ''' 3 means Ctrl+Alt.
    ''' </summary>
    Public Const MOD_ALT = &H1
    Public Const MOD_CONTROL = &H2
    ''' <summary>
    ''' Each constant takes its own bit, so they combine without overlap: MOD_CONTROL Or MOD_SHIFT
    ''' gives 6, and all three together give 7.
    ''' </summary>
    Public Const MOD_SHIFT = &H4
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods of this partial class attach to their events with
    ''' Handles clauses instead of AddHandler.
    ''' </summary>
    Friend WithEvents CP2 As NumericUpDown
    Friend WithEvents CP1 As NumericUpDown
    Friend WithEvents Utilidades As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel As TableLayoutPanel
    Friend WithEvents Label26 As Label
    Friend WithEvents pagar As Label
    ''' <summary>
    ''' This is the Windows Forms timer, so its Tick handlers run on the UI thread and may update
    ''' these controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents AyudaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents veractual As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents testmode As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ColaboraAZenlafenToolStripMenuItem As ToolStripMenuItem

End Class
