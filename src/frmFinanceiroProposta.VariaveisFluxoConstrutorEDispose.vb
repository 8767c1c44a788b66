' Declares default settings for the finance proposal form, builds its designer controls and
' releases them when the form is disposed.
Imports System
Imports System.Data.SqlClient
Imports System.Math
Imports VB = Microsoft.VisualBasic


Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    'Saídas - Financeiro
    Private wc_tipofluxo As String = "F"
    ''' <summary>
    ''' Starts at 100, while the two Single fields below start at 0.
    ''' </summary>
    Private wn_pliquida As Single = 100
    Private wc_pagaadicional As String = "S"
    Private wc_caprimeira As String = "N"
    Private wc_esgotamentodiferente As String = "N"
    Private wn_desccorretor As Single = 0
    Private wn_comissaotrab As Single = 0

    ''' <summary>
    ''' Designer controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block runs the base cleanup even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
