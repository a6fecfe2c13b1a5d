' Builds the form's controls at construction, frees its component container on disposal, and
' declares private fields for selection, scroll and list state.
Option Explicit On

Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Fenlalor.Common
Imports FenlaLor.MDIMain
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine.ReportDocument
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.[Shared]

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips the container when disposing is False or no components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base disposal still runs if the container's Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

#End Region

    ''' <summary>
    ''' Starts at -1, unlike the other indices, which start at 0.
    ''' </summary>
    Private lastSelectedTransactionIdx As Double = -1
    Private lastSelectedProfileIdx As Double = 0
    Private lastSelectedProListIdx As Double = 0
    Private FirstScrollPosition As Double = 0
    Private multiSelected As Boolean = False
    Private returnNotDeletedList() As Double = {}
    Private currentProfile As Double = 0
    Private g_QueryCanceLAutoPlay As UInt32 = 0

End Class
