' Declares part of the main Windows Forms window: its grid columns, export and import menu items,
' form-level state fields, and two native user32 functions. Option Strict Off applies to this
' whole file, so implicit narrowing conversions and late-bound calls compile here without errors.
#Region "VB Options"
Option Explicit On
Option Strict Off
#End Region

#Region " Imports Statements ...."
Imports System.Security.Cryptography
Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.CompilerServices
Imports Microsoft.VisualBasic
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Runtime.InteropServices
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these columns; assigning a new object to the field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents ColNameCompany As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNameDepartment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNameShift As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNamePayType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNameHoliday As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColIDEnable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColIDUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColiButton As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAutoLunchEnable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColAutoLunch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSnapToEnable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColOnTimeEnable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColAltID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColStartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColEndDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPayRate As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Friend makes these menu items reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents mnuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImportTrans As System.Windows.Forms.ToolStripMenuItem

#Region " Global Variables Declarations ..."

    ''' <summary>
    ''' Dim at class level makes these fields Private; each reference stays Nothing until assigned.
    ''' </summary>
    Dim disableRowSelectedStyle As DataGridViewCellStyle
    Dim defaultRowSelectedStyle As DataGridViewCellStyle
    Dim dtWarnings As DataTable
    ''' <summary>
    ''' These flags start False and the integer starts at 0 until code sets them.
    ''' </summary>
    Dim USBDriveRead_F As Boolean
    Dim GenericDelay_F As Boolean
    Dim tpVetroWizNo_F As Boolean
    Dim tpDGVTransVisibleCell As Integer
    ''' <summary>
    ''' Public, so code outside this form can read or set this flag directly.
    ''' </summary>
    Public SetupAgain_F As Boolean

#End Region

    ''' <summary>
    ''' Returns the same nonzero message id to every process that registers the same string, and
    ''' zero on failure; SetLastError lets Marshal.GetLastWin32Error read the cause.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="RegisterWindowMessage", CharSet:=CharSet.Unicode, SetLastError:=True)> _
    Private Shared Function RegisterWindowMessage(ByVal lpString As String) As UInteger
    End Function

    ''' <summary>
    ''' Returns the handle of the current foreground window, or IntPtr.Zero when there is none; with
    ''' no string parameters, Ansi has no effect.
    ''' </summary>
    Private Declare Ansi Function GetForegroundWindow Lib "user32.dll" () As IntPtr

End Class
