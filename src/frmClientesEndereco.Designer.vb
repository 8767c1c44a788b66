<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientesEndereco
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DsDevClientes = New CydeVel.dsDevClientes
        Me.ClientesEnderecoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colclientes_nome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipologradouro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.collogradouro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnumero = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcomplemento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colbairro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcidade = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcep = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutores_nome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesEnderecoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsDevClientes.DataSetName = "dsDevClientes"
        Me.DsDevClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ClientesEnderecoBindingSource.DataMember = "clientes_endereco"
        Me.ClientesEnderecoBindingSource.DataSource = Me.DsDevClientes
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(776, 400)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.ClientesEnderecoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.colclientes_nome.Caption = "Cliente"
        Me.colclientes_nome.FieldName = "clientes_nome"
        Me.colclientes_nome.Name = "colclientes_nome"
        Me.colclientes_nome.Visible = True
        Me.colclientes_nome.VisibleIndex = 0
        Me.colclientes_nome.Width = 200
        Me.coldescricao.Caption = "Tipo"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 70
        Me.coltipologradouro.Caption = "Tipo Logr."
        Me.coltipologradouro.FieldName = "tipologradouro"
        Me.coltipologradouro.Name = "coltipologradouro"
        Me.coltipologradouro.Visible = True
        Me.coltipologradouro.VisibleIndex = 2
        Me.coltipologradouro.Width = 60
        Me.collogradouro.Caption = "Logradouro"
        Me.collogradouro.FieldName = "logradouro"
        Me.collogradouro.Name = "collogradouro"
        Me.collogradouro.Visible = True
        Me.collogradouro.VisibleIndex = 3
        Me.collogradouro.Width = 180
        Me.colnumero.Caption = "Número"
        Me.colnumero.FieldName = "numero"
        Me.colnumero.Name = "colnumero"
        Me.colnumero.Visible = True
        Me.colnumero.VisibleIndex = 4
        Me.colnumero.Width = 50
        Me.colcomplemento.Caption = "Complemento"
        Me.colcomplemento.FieldName = "complemento"
        Me.colcomplemento.Name = "colcomplemento"
        Me.colcomplemento.Visible = True
        Me.colcomplemento.VisibleIndex = 5
        Me.colcomplemento.Width = 80
        Me.colbairro.Caption = "Bairro"
        Me.colbairro.FieldName = "bairro"
        Me.colbairro.Name = "colbairro"
        Me.colbairro.Visible = True
        Me.colbairro.VisibleIndex = 6
        Me.colbairro.Width = 100
        Me.colcidade.Caption = "Cidade"
        Me.colcidade.FieldName = "cidade"
        Me.colcidade.Name = "colcidade"
        Me.colcidade.Visible = True
        Me.colcidade.VisibleIndex = 7
        Me.colcidade.Width = 100
        Me.colestado.Caption = "UF"
        Me.colestado.FieldName = "estado"
        Me.colestado.Name = "colestado"
        Me.colestado.Visible = True
        Me.colestado.VisibleIndex = 8
        Me.colestado.Width = 30
        Me.colcep.Caption = "CEP"
        Me.colcep.FieldName = "cep"
        Me.colcep.Name = "colcep"
        Me.colcep.Visible = True
        Me.colcep.VisibleIndex = 9
        Me.colcep.Width = 70
        Me.colprodutores_nome.Caption = "Produtor"
        Me.colprodutores_nome.FieldName = "produtores_nome"
        Me.colprodutores_nome.Name = "colprodutores_nome"
        Me.colprodutores_nome.Visible = True
        Me.colprodutores_nome.VisibleIndex = 10
        Me.colprodutores_nome.Width = 90
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colclientes_nome, Me.coldescricao, Me.coltipologradouro, Me.collogradouro, Me.colnumero, Me.colcomplemento, Me.colbairro, Me.colcidade, Me.colestado, Me.colcep, Me.colprodutores_nome})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.cmdImprimir.Location = New System.Drawing.Point(12, 422)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(80, 450)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(733, 422)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 494)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.GridControl1)
        Me.MinimizeBox = False
        Me.Name = "frmClientesEndereco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Clientes/Endereço"
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesEnderecoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsDevClientes As CydeVel.dsDevClientes
    Friend WithEvents ClientesEnderecoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colclientes_nome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipologradouro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collogradouro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomplemento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbairro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutores_nome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
