Partial Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    Friend WithEvents ApoiocampossegurocapaTableAdapter As CydeVel.dsetPropostasTableAdapters.apoiocampossegurocapaTableAdapter
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents CamposcapaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Campos_capaTableAdapter As CydeVel.dsetPropostasTableAdapters.campos_capaTableAdapter
    Friend WithEvents campos_respostasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Campos_respostaTableAdapter As CydeVel.dsetPropostasTableAdapters.campos_respostaTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents cmdLimparCampoCapa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbMod As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmbFab As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbItem As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkZero As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbPortas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVeiculo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtChassi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPlaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbCombustivel As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CoresTableAdapter As CydeVel.dsetAutoTableAdapters.coresTableAdapter

    Friend WithEvents UsoveiculoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsoveiculoTableAdapter As CydeVel.dsetAutoTableAdapters.usoveiculoTableAdapter

    Friend WithEvents CombustivelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CombustivelTableAdapter As CydeVel.dsetAutoTableAdapters.combustivelTableAdapter
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbPassagerios As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit6 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ApoiotipofranquiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiotipofranquiaTableAdapter As CydeVel.dsetAutoTableAdapters.apoiotipofranquiaTableAdapter

    Friend WithEvents ApoiokitgasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiokitgasTableAdapter As CydeVel.dsetAutoTableAdapters.apoiokitgasTableAdapter

    Friend WithEvents ApoiorastreadorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiorastreadorTableAdapter As CydeVel.dsetAutoTableAdapters.apoiorastreadorTableAdapter
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calFranquia As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents SpinEdit6 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit7 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ApoiolicenciaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiolicenciaTableAdapter As CydeVel.dsetAutoTableAdapters.apoiolicenciaTableAdapter

End Class
