Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.calSomatoria = New DevExpress.XtraEditors.CalcEdit
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl
        Me.pnlParcelasCliente = New DevExpress.XtraEditors.PanelControl
        Me.fraE12 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma12 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioformapagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.calValor12 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento12 = New DevExpress.XtraEditors.DateEdit
        Me.fraE11 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma11 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.calValor11 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento11 = New DevExpress.XtraEditors.DateEdit
        Me.fraE10 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma10 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.calValor10 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento10 = New DevExpress.XtraEditors.DateEdit
        Me.fraE09 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma09 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.calValor09 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento09 = New DevExpress.XtraEditors.DateEdit
        Me.fraE08 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma08 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.calValor08 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento08 = New DevExpress.XtraEditors.DateEdit
        Me.fraE07 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma07 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.calValor07 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento07 = New DevExpress.XtraEditors.DateEdit
        Me.fraE06 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma06 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.calValor06 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento06 = New DevExpress.XtraEditors.DateEdit
        Me.fraE05 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma05 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.calValor05 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento05 = New DevExpress.XtraEditors.DateEdit
        Me.fraE04 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma04 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.calValor04 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento04 = New DevExpress.XtraEditors.DateEdit
        Me.fraE03 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma03 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.calValor03 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento03 = New DevExpress.XtraEditors.DateEdit
        Me.fraE02 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma02 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.calValor02 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento02 = New DevExpress.XtraEditors.DateEdit
        Me.fraE01 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma01 = New DevExpress.XtraEditors.LookUpEdit
        Me.parcela01 = New DevExpress.XtraEditors.TextEdit
        Me.calValor01 = New DevExpress.XtraEditors.CalcEdit
        Me.dteVencimento01 = New DevExpress.XtraEditors.DateEdit
        Me.fraB03 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ03 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa03 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta03 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia03 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco03 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiobancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraB04 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ04 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa04 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta04 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia04 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco04 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB05 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ05 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa05 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta05 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia05 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco05 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB06 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ06 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa06 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta06 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia06 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco06 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB07 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl106 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl107 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl108 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl109 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl110 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ07 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa07 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta07 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia07 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco07 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB08 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl115 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl116 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl117 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl118 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl119 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ08 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa08 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta08 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia08 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco08 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB09 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl124 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl125 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl126 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl127 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl128 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ09 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa09 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta09 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia09 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco09 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB10 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl133 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl134 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl135 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl136 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl137 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ10 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa10 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta10 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia10 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco10 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB11 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl142 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl143 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl144 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl145 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl146 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ11 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa11 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta11 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia11 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco11 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB12 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl151 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl152 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl153 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl154 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl155 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ12 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa12 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta12 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia12 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco12 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC01 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs01 = New DevExpress.XtraEditors.TextEdit
        Me.cmdBuscarCartao01 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade01 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao01 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira01 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiobandeiracartaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraC02 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl164 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs02 = New DevExpress.XtraEditors.TextEdit
        Me.cmdBuscarCartao02 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl165 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl166 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl167 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade02 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao02 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira02 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC03 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl168 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs03 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl169 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl170 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl171 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade03 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao03 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira03 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC04 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl172 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs04 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl173 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl174 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl175 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade04 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao04 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira04 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC05 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl176 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs05 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl177 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl178 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl179 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade05 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao05 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira05 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC06 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl180 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs06 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl181 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl182 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl183 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade06 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao06 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira06 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC07 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl184 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs07 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl185 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl186 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl187 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade07 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao07 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira07 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC08 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl188 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs08 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl189 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl190 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl191 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade08 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao08 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira08 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC09 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl192 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs09 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl193 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl194 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl195 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade09 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao09 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira09 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC10 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl196 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl197 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl198 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl199 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade10 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao10 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira10 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC11 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl200 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs11 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl201 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl202 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl203 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade11 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao11 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira11 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraC12 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl204 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs12 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl205 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl206 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl207 = New DevExpress.XtraEditors.LabelControl
        Me.txtValidade12 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao12 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira12 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB01 = New DevExpress.XtraEditors.PanelControl
        Me.cmdBuscarCPFCNPJ01 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ01 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa01 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta01 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia01 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco01 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraB02 = New DevExpress.XtraEditors.PanelControl
        Me.cmdBuscarCPFCNPJ02 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPFCNPJ02 = New DevExpress.XtraEditors.TextEdit
        Me.cmbPessoa02 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtConta02 = New DevExpress.XtraEditors.TextEdit
        Me.txtAgencia02 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBanco02 = New DevExpress.XtraEditors.LookUpEdit
        Me.fraMovimento = New DevExpress.XtraEditors.GroupControl
        Me.cmbTipoMovimento = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiotipomovimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraCalculo = New DevExpress.XtraEditors.GroupControl
        Me.cmbCalculoVencimento = New DevExpress.XtraEditors.ComboBoxEdit
        Me.fraParcelas = New DevExpress.XtraEditors.GroupControl
        Me.cmbParcelasCliente = New DevExpress.XtraEditors.SpinEdit
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitComissao = New DevExpress.XtraEditors.SplitContainerControl
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl
        Me.fraPremios = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.chkRecalculo = New DevExpress.XtraEditors.CheckEdit
        Me.cmdRecalculo = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.chkComissaoSobreAdicional = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.calPremioTotal = New DevExpress.XtraEditors.CalcEdit
        Me.cmdFluxoLivre = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCalcularComissao = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.cmbFluxo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.calIOF = New DevExpress.XtraEditors.CalcEdit
        Me.PropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetPropostas = New CydeVel.dsetPropostas
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl
        Me.calAdicional = New DevExpress.XtraEditors.CalcEdit
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.calCA = New DevExpress.XtraEditors.CalcEdit
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.dteDataPrevista = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.cmbQtdParcelasComissao = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl
        Me.calImposto = New DevExpress.XtraEditors.CalcEdit
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.calComissaoTrabalhada = New DevExpress.XtraEditors.CalcEdit
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl
        Me.calDescontoCorretor = New DevExpress.XtraEditors.CalcEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdPremioLiquido = New System.Windows.Forms.PictureBox
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.calPremioLiquido = New DevExpress.XtraEditors.CalcEdit
        Me.fraRateio = New DevExpress.XtraEditors.GroupControl
        Me.cmdRateio = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluiProdutorRateio = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluiProdutorRateio = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ComrateioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetFinanceiroProposta = New CydeVel.dsetFinanceiroProposta
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colporcentagem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.ComparcelasoficialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.coldtrecebimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvlrecebido = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstatus_parcela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.ComparcelasextraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colnparcelaextra = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldataextra = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvlbruto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.coldescricaoextra = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrateio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldatarecebe = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.pnlComissaoExtra = New DevExpress.XtraEditors.PanelControl
        Me.cmdExtraBradesco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarExtra = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirExtra = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirExtra = New DevExpress.XtraEditors.SimpleButton
        Me.SegRamosFluxoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.lblProdutor = New DevExpress.XtraEditors.LabelControl
        Me.lblSeguradora = New DevExpress.XtraEditors.LabelControl
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl
        Me.lblSeguro = New DevExpress.XtraEditors.LabelControl
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropostaTableAdapter = New CydeVel.dsetPropostasTableAdapters.propostaTableAdapter
        Me.Seg_pastaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Seg_pastaTableAdapter = New CydeVel.dsetPropostasTableAdapters.seg_pastaTableAdapter
        Me.Seg_parcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Seg_parcelasTableAdapter = New CydeVel.dsetFinanceiroPropostaTableAdapters.seg_parcelasTableAdapter
        Me.Com_rateioTableAdapter = New CydeVel.dsetFinanceiroPropostaTableAdapters.com_rateioTableAdapter
        Me.Com_parcelas_oficialTableAdapter = New CydeVel.dsetFinanceiroPropostaTableAdapters.com_parcelas_oficialTableAdapter
        Me.colchavecomissao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colchaveproposta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colchavefatura = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colseq = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpropostacancela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colgerouparcela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colparcelaextra = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrateioigual = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcodprodextra = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrefextra = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colntitulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.collancamentoca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.cmdImportarProposta = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.seguradorascomissaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiotipomovimentoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipomovimentoTableAdapter
        Me.ApoioformapagTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioformapagTableAdapter
        Me.ApoiobandeiracartaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiobandeiracartaoTableAdapter
        Me.ApoiobancoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiobancoTableAdapter
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCliente = New CydeVel.dsetCliente
        Me.ClientesTableAdapter = New CydeVel.dsetClienteTableAdapters.clientesTableAdapter
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.SeguradorascomissaoTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorascomissaoTableAdapter
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.ComparcelassextraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Com_parcelas_extraTableAdapter = New CydeVel.dsetFinanceiroPropostaTableAdapters.com_parcelas_extraTableAdapter
        Me.SegFluxoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguradorasfluxoTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasfluxoTableAdapter
        Me.SeguradorasramosfluxoTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasramosfluxoTableAdapter
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.calSomatoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.pnlParcelasCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlParcelasCliente.SuspendLayout()
        CType(Me.fraE12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE12.SuspendLayout()
        CType(Me.cmbForma12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioformapagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento12.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE11.SuspendLayout()
        CType(Me.cmbForma11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento11.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE10.SuspendLayout()
        CType(Me.cmbForma10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento10.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE09.SuspendLayout()
        CType(Me.cmbForma09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento09.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE08.SuspendLayout()
        CType(Me.cmbForma08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento08.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE07.SuspendLayout()
        CType(Me.cmbForma07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento07.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE06.SuspendLayout()
        CType(Me.cmbForma06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento06.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE05.SuspendLayout()
        CType(Me.cmbForma05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento05.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE04.SuspendLayout()
        CType(Me.cmbForma04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento04.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE03.SuspendLayout()
        CType(Me.cmbForma03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento03.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE02.SuspendLayout()
        CType(Me.cmbForma02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento02.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraE01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraE01.SuspendLayout()
        CType(Me.cmbForma01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.parcela01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento01.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB03.SuspendLayout()
        CType(Me.txtCPFCNPJ03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiobancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB04.SuspendLayout()
        CType(Me.txtCPFCNPJ04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB05.SuspendLayout()
        CType(Me.txtCPFCNPJ05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB06.SuspendLayout()
        CType(Me.txtCPFCNPJ06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB07.SuspendLayout()
        CType(Me.txtCPFCNPJ07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB08.SuspendLayout()
        CType(Me.txtCPFCNPJ08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB09.SuspendLayout()
        CType(Me.txtCPFCNPJ09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB10.SuspendLayout()
        CType(Me.txtCPFCNPJ10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB11.SuspendLayout()
        CType(Me.txtCPFCNPJ11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB12.SuspendLayout()
        CType(Me.txtCPFCNPJ12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC01.SuspendLayout()
        CType(Me.txtObs01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiobandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC02.SuspendLayout()
        CType(Me.txtObs02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC03.SuspendLayout()
        CType(Me.txtObs03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC04.SuspendLayout()
        CType(Me.txtObs04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC05.SuspendLayout()
        CType(Me.txtObs05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC06.SuspendLayout()
        CType(Me.txtObs06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC07.SuspendLayout()
        CType(Me.txtObs07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC08.SuspendLayout()
        CType(Me.txtObs08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC09.SuspendLayout()
        CType(Me.txtObs09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC10.SuspendLayout()
        CType(Me.txtObs10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC11.SuspendLayout()
        CType(Me.txtObs11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraC12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraC12.SuspendLayout()
        CType(Me.txtObs12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB01.SuspendLayout()
        CType(Me.txtCPFCNPJ01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraB02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraB02.SuspendLayout()
        CType(Me.txtCPFCNPJ02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPessoa02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConta02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBanco02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMovimento.SuspendLayout()
        CType(Me.cmbTipoMovimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiotipomovimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCalculo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCalculo.SuspendLayout()
        CType(Me.cmbCalculoVencimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraParcelas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraParcelas.SuspendLayout()
        CType(Me.cmbParcelasCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.SplitComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitComissao.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.fraPremios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPremios.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkRecalculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkComissaoSobreAdicional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.calPremioTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.cmbFluxo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
    End Sub
End Class
