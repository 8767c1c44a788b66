Option Strict Off
Imports System.Data.SqlClient


Imports SWS

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls and data components below are declared Friend WithEvents, so any procedure in
    ''' this partial class that names one of them in a Handles clause is attached to whatever
    ''' instance the field currently holds, and assigning a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdNovoCampo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdLimparCampo As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Each BindingSource here is paired with a typed TableAdapter declared next to it. A
    ''' TableAdapter's Fill loads rows into a typed table, and a BindingSource pointed at that table
    ''' passes its current row to bound controls, so the adapter has to fill before bound values
    ''' appear.
    ''' </summary>
    Friend WithEvents ApoiocamposclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocamposclienteTableAdapter As CydeVel.dsetClienteTableAdapters.apoiocamposclienteTableAdapter
    Friend WithEvents respostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Campos_respostaTableAdapter As CydeVel.dsetClienteTableAdapters.campos_respostaTableAdapter
    Friend WithEvents camposclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CamposclienteTableAdapter As CydeVel.dsetClienteTableAdapters.camposclienteTableAdapter
    Friend WithEvents apoiorelacaoBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter comes from the dsetApoio typed dataset namespace, unlike the three dsetCliente
    ''' adapters declared above it.
    ''' </summary>
    Friend WithEvents ApoiorelacaoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
    Friend WithEvents cmdImportarRelacionamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ApoiorendaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiorendaTableAdapter As CydeVel.dsetApoioTableAdapters.apoiorendaTableAdapter
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdImportarProposta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' wl_primeira is a Private Boolean instance field. It starts as False for every new instance
    ''' of the form and is not shared between two open copies of the form.
    ''' </summary>
    Private wl_primeira As Boolean

End Class
