' Handles two form events: losing activation runs Fechar, and pressing F6 returns tbcEmsRps to its
' first tab.
Option Strict On
Option Explicit On
Imports System
Imports System.Math
Imports System.IO.File
Imports FirebirdSql.Data.FirebirdClient
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever another window takes activation, so switching away triggers Fechar at once.
    ''' </summary>
    Private Sub frmEmissaoRPS_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Fechar()
    End Sub
    ''' <summary>
    ''' Keys pressed inside child controls reach this handler only if the form's KeyPreview is
    ''' enabled.
    ''' </summary>
    Private Sub frmEmissaoRPS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F6 Then
            tbcEmsRps.SelectTab(0)
        End If
    End Sub
End Class
