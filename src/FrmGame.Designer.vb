<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGame))
        Me.PbLogo = New System.Windows.Forms.PictureBox()
        Me.lbNoAnimation = New System.Windows.Forms.Label()
        Me.CkbNoAnimation = New System.Windows.Forms.CheckBox()
        Me.LbPhone = New System.Windows.Forms.Label()
        Me.LbTimeLeftLabel = New System.Windows.Forms.Label()
        Me.LbTimeLeft = New System.Windows.Forms.Label()
        Me.LbTime = New System.Windows.Forms.Label()
        Me.LbDrawTimeLabel = New System.Windows.Forms.Label()
        Me.LbAgentIdLabel = New System.Windows.Forms.Label()
        Me.LbAgentId = New System.Windows.Forms.Label()
        Me.LbAgentName = New System.Windows.Forms.Label()
        Me.CbDrawTime = New System.Windows.Forms.ComboBox()
        Me.LbTicket = New System.Windows.Forms.Label()
        Me.TbTsnResult = New System.Windows.Forms.TextBox()
        Me.TbTSN = New System.Windows.Forms.TextBox()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LbCurrentDraw = New System.Windows.Forms.Label()
        Me.LbWinRs = New System.Windows.Forms.Label()
        Me.LbWinLabel = New System.Windows.Forms.Label()
        Me.LbStardigitRs = New System.Windows.Forms.Label()
        Me.LbStardigitLabel = New System.Windows.Forms.Label()
        Me.Tb00 = New System.Windows.Forms.TextBox()
        Me.Tb01 = New System.Windows.Forms.TextBox()
        Me.Tb02 = New System.Windows.Forms.TextBox()
        Me.Tb03 = New System.Windows.Forms.TextBox()
        Me.Tb04 = New System.Windows.Forms.TextBox()
        Me.Tb05 = New System.Windows.Forms.TextBox()
        Me.Tb06 = New System.Windows.Forms.TextBox()
        Me.Tb07 = New System.Windows.Forms.TextBox()
        Me.Tb08 = New System.Windows.Forms.TextBox()
        Me.Tb09 = New System.Windows.Forms.TextBox()
        Me.TbE0 = New System.Windows.Forms.TextBox()
        Me.Tb0009 = New System.Windows.Forms.TextBox()
        Me.Lb00 = New System.Windows.Forms.Label()
        Me.Lb01 = New System.Windows.Forms.Label()
        Me.Lb02 = New System.Windows.Forms.Label()
        Me.Lb03 = New System.Windows.Forms.Label()
        Me.Lb04 = New System.Windows.Forms.Label()
        Me.Lb05 = New System.Windows.Forms.Label()
        Me.Lb06 = New System.Windows.Forms.Label()
        Me.Lb07 = New System.Windows.Forms.Label()
        Me.Lb08 = New System.Windows.Forms.Label()
        Me.Lb09 = New System.Windows.Forms.Label()
        Me.LbE0 = New System.Windows.Forms.Label()
        Me.Lb0009 = New System.Windows.Forms.Label()
        Me.Lb0 = New System.Windows.Forms.Label()
        Me.Lb1 = New System.Windows.Forms.Label()
        Me.Lb1019 = New System.Windows.Forms.Label()
        Me.LbE1 = New System.Windows.Forms.Label()
        Me.Lb19 = New System.Windows.Forms.Label()
        Me.Lb18 = New System.Windows.Forms.Label()
        Me.Lb17 = New System.Windows.Forms.Label()
        Me.Lb16 = New System.Windows.Forms.Label()
        Me.Lb15 = New System.Windows.Forms.Label()
        Me.Lb14 = New System.Windows.Forms.Label()
        Me.Lb13 = New System.Windows.Forms.Label()
        Me.Lb12 = New System.Windows.Forms.Label()
        Me.Lb11 = New System.Windows.Forms.Label()
        Me.Lb10 = New System.Windows.Forms.Label()
        Me.Tb1019 = New System.Windows.Forms.TextBox()
        Me.TbE1 = New System.Windows.Forms.TextBox()
        Me.Tb19 = New System.Windows.Forms.TextBox()
        Me.Tb18 = New System.Windows.Forms.TextBox()
        Me.Tb17 = New System.Windows.Forms.TextBox()
        Me.Tb16 = New System.Windows.Forms.TextBox()
        Me.Tb15 = New System.Windows.Forms.TextBox()
        Me.Tb14 = New System.Windows.Forms.TextBox()
        Me.Tb13 = New System.Windows.Forms.TextBox()
        Me.Tb12 = New System.Windows.Forms.TextBox()
        Me.Tb11 = New System.Windows.Forms.TextBox()
        Me.Tb10 = New System.Windows.Forms.TextBox()
        Me.Lb2 = New System.Windows.Forms.Label()
        Me.Lb2029 = New System.Windows.Forms.Label()
        Me.LbE2 = New System.Windows.Forms.Label()
        Me.Lb29 = New System.Windows.Forms.Label()
        Me.Lb28 = New System.Windows.Forms.Label()
        Me.Lb27 = New System.Windows.Forms.Label()
        Me.Lb26 = New System.Windows.Forms.Label()
        Me.Lb25 = New System.Windows.Forms.Label()
        Me.Lb24 = New System.Windows.Forms.Label()
        Me.Lb23 = New System.Windows.Forms.Label()
        Me.Lb22 = New System.Windows.Forms.Label()
        Me.Lb21 = New System.Windows.Forms.Label()
        Me.Lb20 = New System.Windows.Forms.Label()
        Me.Tb2029 = New System.Windows.Forms.TextBox()
        Me.TbE2 = New System.Windows.Forms.TextBox()
        Me.Tb29 = New System.Windows.Forms.TextBox()
        Me.Tb28 = New System.Windows.Forms.TextBox()
        Me.Tb27 = New System.Windows.Forms.TextBox()
        Me.Tb26 = New System.Windows.Forms.TextBox()
        Me.Tb25 = New System.Windows.Forms.TextBox()
        Me.Tb24 = New System.Windows.Forms.TextBox()
        Me.Tb23 = New System.Windows.Forms.TextBox()
        Me.Tb22 = New System.Windows.Forms.TextBox()
        Me.Tb21 = New System.Windows.Forms.TextBox()
        Me.Tb20 = New System.Windows.Forms.TextBox()
        Me.Lb3 = New System.Windows.Forms.Label()
        Me.Lb3039 = New System.Windows.Forms.Label()
        Me.LbE3 = New System.Windows.Forms.Label()
        Me.Lb39 = New System.Windows.Forms.Label()
        Me.Lb38 = New System.Windows.Forms.Label()
        Me.Lb37 = New System.Windows.Forms.Label()
        Me.Lb36 = New System.Windows.Forms.Label()
        Me.Lb35 = New System.Windows.Forms.Label()
        Me.Lb34 = New System.Windows.Forms.Label()
        Me.Lb33 = New System.Windows.Forms.Label()
        Me.Lb32 = New System.Windows.Forms.Label()
        Me.Lb31 = New System.Windows.Forms.Label()
        Me.Lb30 = New System.Windows.Forms.Label()
        Me.Tb3039 = New System.Windows.Forms.TextBox()
        Me.TbE3 = New System.Windows.Forms.TextBox()
        Me.Tb39 = New System.Windows.Forms.TextBox()
        Me.Tb38 = New System.Windows.Forms.TextBox()
        Me.Tb37 = New System.Windows.Forms.TextBox()
        Me.Tb36 = New System.Windows.Forms.TextBox()
        Me.Tb35 = New System.Windows.Forms.TextBox()
        Me.Tb34 = New System.Windows.Forms.TextBox()
        Me.Tb33 = New System.Windows.Forms.TextBox()
        Me.Tb32 = New System.Windows.Forms.TextBox()
        Me.Tb31 = New System.Windows.Forms.TextBox()
        Me.Tb30 = New System.Windows.Forms.TextBox()
        Me.Lb4 = New System.Windows.Forms.Label()
        Me.Lb4049 = New System.Windows.Forms.Label()
        Me.LbE4 = New System.Windows.Forms.Label()
        Me.Lb49 = New System.Windows.Forms.Label()
        Me.Lb48 = New System.Windows.Forms.Label()
        Me.Lb47 = New System.Windows.Forms.Label()
        Me.Lb46 = New System.Windows.Forms.Label()
        Me.Lb45 = New System.Windows.Forms.Label()
        Me.Lb44 = New System.Windows.Forms.Label()
        Me.Lb43 = New System.Windows.Forms.Label()
        Me.Lb42 = New System.Windows.Forms.Label()
        Me.Lb41 = New System.Windows.Forms.Label()
        Me.Lb40 = New System.Windows.Forms.Label()
        Me.Tb4049 = New System.Windows.Forms.TextBox()
        Me.TbE4 = New System.Windows.Forms.TextBox()
        Me.Tb49 = New System.Windows.Forms.TextBox()
        Me.Tb48 = New System.Windows.Forms.TextBox()
        Me.Tb47 = New System.Windows.Forms.TextBox()
        Me.Tb46 = New System.Windows.Forms.TextBox()
        Me.Tb45 = New System.Windows.Forms.TextBox()
        Me.Tb44 = New System.Windows.Forms.TextBox()
        Me.Tb43 = New System.Windows.Forms.TextBox()
        Me.Tb42 = New System.Windows.Forms.TextBox()
        Me.Tb41 = New System.Windows.Forms.TextBox()
        Me.Tb40 = New System.Windows.Forms.TextBox()
        Me.Lb5 = New System.Windows.Forms.Label()
        Me.Lb5059 = New System.Windows.Forms.Label()
        Me.LbE5 = New System.Windows.Forms.Label()
        Me.Lb59 = New System.Windows.Forms.Label()
        Me.Lb58 = New System.Windows.Forms.Label()
        Me.Lb57 = New System.Windows.Forms.Label()
        Me.Lb56 = New System.Windows.Forms.Label()
        Me.Lb55 = New System.Windows.Forms.Label()
        Me.Lb54 = New System.Windows.Forms.Label()
        Me.Lb53 = New System.Windows.Forms.Label()
        Me.Lb52 = New System.Windows.Forms.Label()
        Me.Lb51 = New System.Windows.Forms.Label()
        Me.Lb50 = New System.Windows.Forms.Label()
        Me.Tb5059 = New System.Windows.Forms.TextBox()
        Me.TbE5 = New System.Windows.Forms.TextBox()
        Me.Tb59 = New System.Windows.Forms.TextBox()
        Me.Tb58 = New System.Windows.Forms.TextBox()
        Me.Tb57 = New System.Windows.Forms.TextBox()
        Me.Tb56 = New System.Windows.Forms.TextBox()
        Me.Tb55 = New System.Windows.Forms.TextBox()
        Me.Tb54 = New System.Windows.Forms.TextBox()
        Me.Tb53 = New System.Windows.Forms.TextBox()
        Me.Tb52 = New System.Windows.Forms.TextBox()
        Me.Tb51 = New System.Windows.Forms.TextBox()
        Me.Tb50 = New System.Windows.Forms.TextBox()
        Me.Lb6 = New System.Windows.Forms.Label()
        Me.Lb6069 = New System.Windows.Forms.Label()
        Me.LbE6 = New System.Windows.Forms.Label()
        Me.Lb69 = New System.Windows.Forms.Label()
        Me.Lb68 = New System.Windows.Forms.Label()
        Me.Lb67 = New System.Windows.Forms.Label()
        Me.Lb66 = New System.Windows.Forms.Label()
        Me.Lb65 = New System.Windows.Forms.Label()
        Me.Lb64 = New System.Windows.Forms.Label()
        Me.Lb63 = New System.Windows.Forms.Label()
        Me.Lb62 = New System.Windows.Forms.Label()
        Me.Lb61 = New System.Windows.Forms.Label()
        Me.Lb60 = New System.Windows.Forms.Label()
        Me.Tb6069 = New System.Windows.Forms.TextBox()
        Me.TbE6 = New System.Windows.Forms.TextBox()
        Me.Tb69 = New System.Windows.Forms.TextBox()
        Me.Tb68 = New System.Windows.Forms.TextBox()
        Me.Tb67 = New System.Windows.Forms.TextBox()
        Me.Tb66 = New System.Windows.Forms.TextBox()
        Me.Tb65 = New System.Windows.Forms.TextBox()
        Me.Tb64 = New System.Windows.Forms.TextBox()
        Me.Tb63 = New System.Windows.Forms.TextBox()
        Me.Tb62 = New System.Windows.Forms.TextBox()
        Me.Tb61 = New System.Windows.Forms.TextBox()
        Me.Tb60 = New System.Windows.Forms.TextBox()
        Me.Lb7 = New System.Windows.Forms.Label()
        Me.Lb7079 = New System.Windows.Forms.Label()
        Me.LbE7 = New System.Windows.Forms.Label()
        Me.Lb79 = New System.Windows.Forms.Label()
        Me.Lb78 = New System.Windows.Forms.Label()
        Me.Lb77 = New System.Windows.Forms.Label()
        Me.Lb76 = New System.Windows.Forms.Label()
        Me.Lb75 = New System.Windows.Forms.Label()
        Me.Lb74 = New System.Windows.Forms.Label()
        Me.Lb73 = New System.Windows.Forms.Label()
        Me.Lb72 = New System.Windows.Forms.Label()
        Me.Lb71 = New System.Windows.Forms.Label()
        Me.Lb70 = New System.Windows.Forms.Label()
        Me.Tb7079 = New System.Windows.Forms.TextBox()
        Me.TbE7 = New System.Windows.Forms.TextBox()
        Me.Tb79 = New System.Windows.Forms.TextBox()
        Me.Tb78 = New System.Windows.Forms.TextBox()
        Me.Tb77 = New System.Windows.Forms.TextBox()
        Me.Tb76 = New System.Windows.Forms.TextBox()
        Me.Tb75 = New System.Windows.Forms.TextBox()
        Me.Tb74 = New System.Windows.Forms.TextBox()
        Me.Tb73 = New System.Windows.Forms.TextBox()
        Me.Tb72 = New System.Windows.Forms.TextBox()
        Me.Tb71 = New System.Windows.Forms.TextBox()
        Me.Tb70 = New System.Windows.Forms.TextBox()
        Me.Lb8 = New System.Windows.Forms.Label()
        Me.Lb8089 = New System.Windows.Forms.Label()
        Me.LbE8 = New System.Windows.Forms.Label()
        Me.Lb89 = New System.Windows.Forms.Label()
        Me.Lb88 = New System.Windows.Forms.Label()
        Me.Lb87 = New System.Windows.Forms.Label()
        Me.Lb86 = New System.Windows.Forms.Label()
        Me.Lb85 = New System.Windows.Forms.Label()
        Me.Lb84 = New System.Windows.Forms.Label()
        Me.Lb83 = New System.Windows.Forms.Label()
        Me.Lb82 = New System.Windows.Forms.Label()
        Me.Lb81 = New System.Windows.Forms.Label()
        Me.Lb80 = New System.Windows.Forms.Label()
        Me.Tb8089 = New System.Windows.Forms.TextBox()
        Me.TbE8 = New System.Windows.Forms.TextBox()
        Me.Tb89 = New System.Windows.Forms.TextBox()
        Me.Tb88 = New System.Windows.Forms.TextBox()
        Me.Tb87 = New System.Windows.Forms.TextBox()
        Me.Tb86 = New System.Windows.Forms.TextBox()
        Me.Tb85 = New System.Windows.Forms.TextBox()
        Me.Tb84 = New System.Windows.Forms.TextBox()
        Me.Tb83 = New System.Windows.Forms.TextBox()
        Me.Tb82 = New System.Windows.Forms.TextBox()
        Me.Tb81 = New System.Windows.Forms.TextBox()
        Me.Tb80 = New System.Windows.Forms.TextBox()
        Me.Lb9 = New System.Windows.Forms.Label()
        Me.Lb9099 = New System.Windows.Forms.Label()
        Me.LbE9 = New System.Windows.Forms.Label()
        Me.Lb99 = New System.Windows.Forms.Label()
        Me.Lb98 = New System.Windows.Forms.Label()
        Me.Lb97 = New System.Windows.Forms.Label()
        Me.Lb96 = New System.Windows.Forms.Label()
        Me.Lb95 = New System.Windows.Forms.Label()
        Me.Lb94 = New System.Windows.Forms.Label()
        Me.Lb93 = New System.Windows.Forms.Label()
        Me.Lb92 = New System.Windows.Forms.Label()
        Me.Lb91 = New System.Windows.Forms.Label()
        Me.Lb90 = New System.Windows.Forms.Label()
        Me.Tb9099 = New System.Windows.Forms.TextBox()
        Me.TbE9 = New System.Windows.Forms.TextBox()
        Me.Tb99 = New System.Windows.Forms.TextBox()
        Me.Tb98 = New System.Windows.Forms.TextBox()
        Me.Tb97 = New System.Windows.Forms.TextBox()
        Me.Tb96 = New System.Windows.Forms.TextBox()
        Me.Tb95 = New System.Windows.Forms.TextBox()
        Me.Tb94 = New System.Windows.Forms.TextBox()
        Me.Tb93 = New System.Windows.Forms.TextBox()
        Me.Tb92 = New System.Windows.Forms.TextBox()
        Me.Tb91 = New System.Windows.Forms.TextBox()
        Me.Tb90 = New System.Windows.Forms.TextBox()
        Me.BtnLP = New System.Windows.Forms.Button()
        Me.TbLP = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnDebug = New System.Windows.Forms.Button()
        Me.PnlResultPanelContainer = New System.Windows.Forms.Panel()
        Me.PnlResultPanel = New System.Windows.Forms.Panel()
        Me.LbResultTime75 = New System.Windows.Forms.Label()
        Me.LbBonus155 = New System.Windows.Forms.Label()
        Me.LbBonus176 = New System.Windows.Forms.Label()
        Me.LbBonus151 = New System.Windows.Forms.Label()
        Me.LbBonus179 = New System.Windows.Forms.Label()
        Me.LbBonus154 = New System.Windows.Forms.Label()
        Me.TbResult176 = New System.Windows.Forms.TextBox()
        Me.TbResult151 = New System.Windows.Forms.TextBox()
        Me.LbBonus178 = New System.Windows.Forms.Label()
        Me.LbBonus153 = New System.Windows.Forms.Label()
        Me.LbBonus177 = New System.Windows.Forms.Label()
        Me.LbBonus152 = New System.Windows.Forms.Label()
        Me.LbBonus175 = New System.Windows.Forms.Label()
        Me.LbBonus150 = New System.Windows.Forms.Label()
        Me.TbResult155 = New System.Windows.Forms.TextBox()
        Me.LbBonus174 = New System.Windows.Forms.Label()
        Me.LbBonus149 = New System.Windows.Forms.Label()
        Me.LbBonus173 = New System.Windows.Forms.Label()
        Me.LbBonus148 = New System.Windows.Forms.Label()
        Me.TbResult179 = New System.Windows.Forms.TextBox()
        Me.TbResult154 = New System.Windows.Forms.TextBox()
        Me.LbBonus172 = New System.Windows.Forms.Label()
        Me.LbBonus147 = New System.Windows.Forms.Label()
        Me.LbBonus171 = New System.Windows.Forms.Label()
        Me.LbBonus146 = New System.Windows.Forms.Label()
        Me.TbResult178 = New System.Windows.Forms.TextBox()
        Me.TbResult153 = New System.Windows.Forms.TextBox()
        Me.LbBonus170 = New System.Windows.Forms.Label()
        Me.LbBonus145 = New System.Windows.Forms.Label()
        Me.LbBonus169 = New System.Windows.Forms.Label()
        Me.LbBonus144 = New System.Windows.Forms.Label()
        Me.TbResult177 = New System.Windows.Forms.TextBox()
        Me.TbResult152 = New System.Windows.Forms.TextBox()
        Me.LbBonus168 = New System.Windows.Forms.Label()
        Me.LbBonus143 = New System.Windows.Forms.Label()
        Me.LbBonus167 = New System.Windows.Forms.Label()
        Me.LbBonus142 = New System.Windows.Forms.Label()
        Me.LbBonus166 = New System.Windows.Forms.Label()
        Me.LbBonus141 = New System.Windows.Forms.Label()
        Me.LbBonus165 = New System.Windows.Forms.Label()
        Me.LbBonus140 = New System.Windows.Forms.Label()
        Me.LbBonus164 = New System.Windows.Forms.Label()
        Me.LbBonus139 = New System.Windows.Forms.Label()
        Me.LbBonus163 = New System.Windows.Forms.Label()
        Me.LbBonus138 = New System.Windows.Forms.Label()
        Me.LbBonus162 = New System.Windows.Forms.Label()
        Me.LbBonus137 = New System.Windows.Forms.Label()
        Me.LbBonus161 = New System.Windows.Forms.Label()
        Me.LbBonus136 = New System.Windows.Forms.Label()
        Me.LbBonus160 = New System.Windows.Forms.Label()
        Me.LbBonus135 = New System.Windows.Forms.Label()
        Me.LbBonus159 = New System.Windows.Forms.Label()
        Me.LbBonus134 = New System.Windows.Forms.Label()
        Me.LbBonus158 = New System.Windows.Forms.Label()
        Me.LbBonus133 = New System.Windows.Forms.Label()
        Me.LbBonus157 = New System.Windows.Forms.Label()
        Me.LbBonus132 = New System.Windows.Forms.Label()
        Me.LbBonus156 = New System.Windows.Forms.Label()
        Me.LbBonus131 = New System.Windows.Forms.Label()
        Me.TbResult175 = New System.Windows.Forms.TextBox()
        Me.LbBonus130 = New System.Windows.Forms.Label()
        Me.LbBonus129 = New System.Windows.Forms.Label()
        Me.TbResult170 = New System.Windows.Forms.TextBox()
        Me.LbBonus128 = New System.Windows.Forms.Label()
        Me.LbBonus127 = New System.Windows.Forms.Label()
        Me.TbResult165 = New System.Windows.Forms.TextBox()
        Me.LbBonus126 = New System.Windows.Forms.Label()
        Me.LbBonus125 = New System.Windows.Forms.Label()
        Me.TbResult160 = New System.Windows.Forms.TextBox()
        Me.LbBonus124 = New System.Windows.Forms.Label()
        Me.LbBonus123 = New System.Windows.Forms.Label()
        Me.TbResult174 = New System.Windows.Forms.TextBox()
        Me.LbBonus122 = New System.Windows.Forms.Label()
        Me.LbBonus121 = New System.Windows.Forms.Label()
        Me.TbResult169 = New System.Windows.Forms.TextBox()
        Me.TbResult150 = New System.Windows.Forms.TextBox()
        Me.TbResult164 = New System.Windows.Forms.TextBox()
        Me.TbResult145 = New System.Windows.Forms.TextBox()
        Me.TbResult159 = New System.Windows.Forms.TextBox()
        Me.TbResult140 = New System.Windows.Forms.TextBox()
        Me.TbResult173 = New System.Windows.Forms.TextBox()
        Me.TbResult135 = New System.Windows.Forms.TextBox()
        Me.TbResult168 = New System.Windows.Forms.TextBox()
        Me.TbResult130 = New System.Windows.Forms.TextBox()
        Me.TbResult163 = New System.Windows.Forms.TextBox()
        Me.TbResult125 = New System.Windows.Forms.TextBox()
        Me.TbResult158 = New System.Windows.Forms.TextBox()
        Me.TbResult149 = New System.Windows.Forms.TextBox()
        Me.TbResult172 = New System.Windows.Forms.TextBox()
        Me.TbResult144 = New System.Windows.Forms.TextBox()
        Me.TbResult167 = New System.Windows.Forms.TextBox()
        Me.TbResult139 = New System.Windows.Forms.TextBox()
        Me.TbResult162 = New System.Windows.Forms.TextBox()
        Me.TbResult134 = New System.Windows.Forms.TextBox()
        Me.TbResult157 = New System.Windows.Forms.TextBox()
        Me.TbResult129 = New System.Windows.Forms.TextBox()
        Me.TbResult171 = New System.Windows.Forms.TextBox()
        Me.TbResult124 = New System.Windows.Forms.TextBox()
        Me.TbResult166 = New System.Windows.Forms.TextBox()
        Me.TbResult148 = New System.Windows.Forms.TextBox()
        Me.TbResult161 = New System.Windows.Forms.TextBox()
        Me.TbResult143 = New System.Windows.Forms.TextBox()
        Me.TbResult156 = New System.Windows.Forms.TextBox()
        Me.TbResult138 = New System.Windows.Forms.TextBox()
        Me.TbResult133 = New System.Windows.Forms.TextBox()
        Me.TbResult128 = New System.Windows.Forms.TextBox()
        Me.TbResult123 = New System.Windows.Forms.TextBox()
        Me.TbResult147 = New System.Windows.Forms.TextBox()
        Me.TbResult142 = New System.Windows.Forms.TextBox()
        Me.TbResult137 = New System.Windows.Forms.TextBox()
        Me.TbResult132 = New System.Windows.Forms.TextBox()
        Me.TbResult127 = New System.Windows.Forms.TextBox()
        Me.TbResult122 = New System.Windows.Forms.TextBox()
        Me.TbResult146 = New System.Windows.Forms.TextBox()
        Me.TbResult141 = New System.Windows.Forms.TextBox()
        Me.TbResult136 = New System.Windows.Forms.TextBox()
        Me.TbResult131 = New System.Windows.Forms.TextBox()
        Me.TbResult126 = New System.Windows.Forms.TextBox()
        Me.TbResult121 = New System.Windows.Forms.TextBox()
        Me.LbBonus120 = New System.Windows.Forms.Label()
        Me.LbBonus119 = New System.Windows.Forms.Label()
        Me.LbBonus118 = New System.Windows.Forms.Label()
        Me.LbBonus117 = New System.Windows.Forms.Label()
        Me.LbBonus116 = New System.Windows.Forms.Label()
        Me.LbBonus115 = New System.Windows.Forms.Label()
        Me.LbBonus114 = New System.Windows.Forms.Label()
        Me.LbBonus113 = New System.Windows.Forms.Label()
        Me.LbBonus112 = New System.Windows.Forms.Label()
        Me.LbBonus111 = New System.Windows.Forms.Label()
        Me.LbBonus110 = New System.Windows.Forms.Label()
        Me.LbBonus109 = New System.Windows.Forms.Label()
        Me.LbBonus108 = New System.Windows.Forms.Label()
        Me.LbBonus107 = New System.Windows.Forms.Label()
        Me.LbBonus106 = New System.Windows.Forms.Label()
        Me.LbBonus105 = New System.Windows.Forms.Label()
        Me.LbBonus104 = New System.Windows.Forms.Label()
        Me.LbBonus103 = New System.Windows.Forms.Label()
        Me.LbBonus102 = New System.Windows.Forms.Label()
        Me.LbBonus101 = New System.Windows.Forms.Label()
        Me.LbBonus100 = New System.Windows.Forms.Label()
        Me.LbBonus99 = New System.Windows.Forms.Label()
        Me.LbBonus98 = New System.Windows.Forms.Label()
        Me.LbBonus97 = New System.Windows.Forms.Label()
        Me.LbBonus96 = New System.Windows.Forms.Label()
        Me.LbBonus95 = New System.Windows.Forms.Label()
        Me.LbBonus94 = New System.Windows.Forms.Label()
        Me.LbBonus93 = New System.Windows.Forms.Label()
        Me.LbBonus92 = New System.Windows.Forms.Label()
        Me.LbBonus91 = New System.Windows.Forms.Label()
        Me.TbResult120 = New System.Windows.Forms.TextBox()
        Me.TbResult115 = New System.Windows.Forms.TextBox()
        Me.TbResult110 = New System.Windows.Forms.TextBox()
        Me.TbResult105 = New System.Windows.Forms.TextBox()
        Me.TbResult100 = New System.Windows.Forms.TextBox()
        Me.TbResult95 = New System.Windows.Forms.TextBox()
        Me.TbResult119 = New System.Windows.Forms.TextBox()
        Me.TbResult114 = New System.Windows.Forms.TextBox()
        Me.TbResult109 = New System.Windows.Forms.TextBox()
        Me.TbResult104 = New System.Windows.Forms.TextBox()
        Me.TbResult99 = New System.Windows.Forms.TextBox()
        Me.TbResult94 = New System.Windows.Forms.TextBox()
        Me.TbResult118 = New System.Windows.Forms.TextBox()
        Me.TbResult113 = New System.Windows.Forms.TextBox()
        Me.TbResult108 = New System.Windows.Forms.TextBox()
        Me.TbResult103 = New System.Windows.Forms.TextBox()
        Me.TbResult98 = New System.Windows.Forms.TextBox()
        Me.TbResult93 = New System.Windows.Forms.TextBox()
        Me.TbResult117 = New System.Windows.Forms.TextBox()
        Me.TbResult112 = New System.Windows.Forms.TextBox()
        Me.TbResult107 = New System.Windows.Forms.TextBox()
        Me.TbResult102 = New System.Windows.Forms.TextBox()
        Me.TbResult97 = New System.Windows.Forms.TextBox()
        Me.TbResult92 = New System.Windows.Forms.TextBox()
        Me.TbResult116 = New System.Windows.Forms.TextBox()
        Me.TbResult111 = New System.Windows.Forms.TextBox()
        Me.TbResult106 = New System.Windows.Forms.TextBox()
        Me.TbResult101 = New System.Windows.Forms.TextBox()
        Me.TbResult96 = New System.Windows.Forms.TextBox()
        Me.TbResult91 = New System.Windows.Forms.TextBox()
        Me.LbBonus90 = New System.Windows.Forms.Label()
        Me.LbBonus89 = New System.Windows.Forms.Label()
        Me.LbBonus88 = New System.Windows.Forms.Label()
        Me.LbBonus87 = New System.Windows.Forms.Label()
        Me.LbBonus86 = New System.Windows.Forms.Label()
        Me.LbBonus85 = New System.Windows.Forms.Label()
        Me.LbBonus84 = New System.Windows.Forms.Label()
        Me.LbBonus83 = New System.Windows.Forms.Label()
        Me.LbBonus82 = New System.Windows.Forms.Label()
        Me.LbBonus81 = New System.Windows.Forms.Label()
        Me.LbBonus80 = New System.Windows.Forms.Label()
        Me.LbBonus79 = New System.Windows.Forms.Label()
        Me.LbBonus78 = New System.Windows.Forms.Label()
        Me.LbBonus77 = New System.Windows.Forms.Label()
        Me.LbBonus76 = New System.Windows.Forms.Label()
        Me.LbBonus75 = New System.Windows.Forms.Label()
        Me.LbBonus74 = New System.Windows.Forms.Label()
        Me.LbBonus73 = New System.Windows.Forms.Label()
        Me.LbBonus72 = New System.Windows.Forms.Label()
        Me.LbBonus71 = New System.Windows.Forms.Label()
        Me.LbBonus70 = New System.Windows.Forms.Label()
        Me.LbBonus69 = New System.Windows.Forms.Label()
        Me.LbBonus68 = New System.Windows.Forms.Label()
        Me.LbBonus67 = New System.Windows.Forms.Label()
        Me.LbBonus66 = New System.Windows.Forms.Label()
        Me.LbBonus65 = New System.Windows.Forms.Label()
        Me.LbBonus64 = New System.Windows.Forms.Label()
        Me.LbBonus63 = New System.Windows.Forms.Label()
        Me.LbBonus62 = New System.Windows.Forms.Label()
        Me.LbBonus61 = New System.Windows.Forms.Label()
        Me.TbResult90 = New System.Windows.Forms.TextBox()
        Me.TbResult85 = New System.Windows.Forms.TextBox()
        Me.TbResult80 = New System.Windows.Forms.TextBox()
        Me.TbResult70 = New System.Windows.Forms.TextBox()
        Me.TbResult65 = New System.Windows.Forms.TextBox()
        Me.TbResult89 = New System.Windows.Forms.TextBox()
        Me.TbResult84 = New System.Windows.Forms.TextBox()
        Me.TbResult79 = New System.Windows.Forms.TextBox()
        Me.TbResult74 = New System.Windows.Forms.TextBox()
        Me.TbResult69 = New System.Windows.Forms.TextBox()
        Me.TbResult64 = New System.Windows.Forms.TextBox()
        Me.TbResult88 = New System.Windows.Forms.TextBox()
        Me.TbResult83 = New System.Windows.Forms.TextBox()
        Me.TbResult78 = New System.Windows.Forms.TextBox()
        Me.TbResult73 = New System.Windows.Forms.TextBox()
        Me.TbResult68 = New System.Windows.Forms.TextBox()
        Me.TbResult63 = New System.Windows.Forms.TextBox()
        Me.TbResult87 = New System.Windows.Forms.TextBox()
        Me.TbResult82 = New System.Windows.Forms.TextBox()
        Me.TbResult77 = New System.Windows.Forms.TextBox()
        Me.TbResult72 = New System.Windows.Forms.TextBox()
        Me.TbResult67 = New System.Windows.Forms.TextBox()
        Me.TbResult62 = New System.Windows.Forms.TextBox()
        Me.TbResult86 = New System.Windows.Forms.TextBox()
        Me.TbResult81 = New System.Windows.Forms.TextBox()
        Me.TbResult76 = New System.Windows.Forms.TextBox()
        Me.TbResult71 = New System.Windows.Forms.TextBox()
        Me.TbResult66 = New System.Windows.Forms.TextBox()
        Me.TbResult61 = New System.Windows.Forms.TextBox()
        Me.LbBonus60 = New System.Windows.Forms.Label()
        Me.LbBonus59 = New System.Windows.Forms.Label()
        Me.LbBonus58 = New System.Windows.Forms.Label()
        Me.LbBonus57 = New System.Windows.Forms.Label()
        Me.LbBonus56 = New System.Windows.Forms.Label()
        Me.LbBonus55 = New System.Windows.Forms.Label()
        Me.LbBonus54 = New System.Windows.Forms.Label()
        Me.LbBonus53 = New System.Windows.Forms.Label()
        Me.LbBonus52 = New System.Windows.Forms.Label()
        Me.LbBonus51 = New System.Windows.Forms.Label()
        Me.LbBonus50 = New System.Windows.Forms.Label()
        Me.LbBonus49 = New System.Windows.Forms.Label()
        Me.LbBonus48 = New System.Windows.Forms.Label()
        Me.LbBonus47 = New System.Windows.Forms.Label()
        Me.LbBonus46 = New System.Windows.Forms.Label()
        Me.LbBonus45 = New System.Windows.Forms.Label()
        Me.LbBonus44 = New System.Windows.Forms.Label()
        Me.LbBonus43 = New System.Windows.Forms.Label()
        Me.LbBonus42 = New System.Windows.Forms.Label()
        Me.LbBonus41 = New System.Windows.Forms.Label()
        Me.LbBonus40 = New System.Windows.Forms.Label()
        Me.LbBonus39 = New System.Windows.Forms.Label()
        Me.LbBonus38 = New System.Windows.Forms.Label()
        Me.LbBonus37 = New System.Windows.Forms.Label()
        Me.LbBonus36 = New System.Windows.Forms.Label()
        Me.LbBonus35 = New System.Windows.Forms.Label()
        Me.LbBonus34 = New System.Windows.Forms.Label()
        Me.LbBonus33 = New System.Windows.Forms.Label()
        Me.LbBonus32 = New System.Windows.Forms.Label()
        Me.LbBonus31 = New System.Windows.Forms.Label()
        Me.TbResult60 = New System.Windows.Forms.TextBox()
        Me.TbResult55 = New System.Windows.Forms.TextBox()
        Me.TbResult50 = New System.Windows.Forms.TextBox()
        Me.TbResult45 = New System.Windows.Forms.TextBox()
        Me.TbResult40 = New System.Windows.Forms.TextBox()
        Me.TbResult35 = New System.Windows.Forms.TextBox()
        Me.TbResult59 = New System.Windows.Forms.TextBox()
        Me.TbResult54 = New System.Windows.Forms.TextBox()
        Me.TbResult49 = New System.Windows.Forms.TextBox()
        Me.TbResult44 = New System.Windows.Forms.TextBox()
        Me.TbResult39 = New System.Windows.Forms.TextBox()
        Me.TbResult34 = New System.Windows.Forms.TextBox()
        Me.TbResult58 = New System.Windows.Forms.TextBox()
        Me.TbResult53 = New System.Windows.Forms.TextBox()
        Me.TbResult48 = New System.Windows.Forms.TextBox()
        Me.TbResult43 = New System.Windows.Forms.TextBox()
        Me.TbResult38 = New System.Windows.Forms.TextBox()
        Me.TbResult33 = New System.Windows.Forms.TextBox()
        Me.TbResult57 = New System.Windows.Forms.TextBox()
        Me.TbResult52 = New System.Windows.Forms.TextBox()
        Me.TbResult47 = New System.Windows.Forms.TextBox()
        Me.TbResult42 = New System.Windows.Forms.TextBox()
        Me.TbResult37 = New System.Windows.Forms.TextBox()
        Me.TbResult32 = New System.Windows.Forms.TextBox()
        Me.TbResult56 = New System.Windows.Forms.TextBox()
        Me.TbResult51 = New System.Windows.Forms.TextBox()
        Me.TbResult46 = New System.Windows.Forms.TextBox()
        Me.TbResult41 = New System.Windows.Forms.TextBox()
        Me.TbResult36 = New System.Windows.Forms.TextBox()
        Me.TbResult31 = New System.Windows.Forms.TextBox()
        Me.LbBonus30 = New System.Windows.Forms.Label()
        Me.LbBonus29 = New System.Windows.Forms.Label()
        Me.LbBonus28 = New System.Windows.Forms.Label()
        Me.LbBonus27 = New System.Windows.Forms.Label()
        Me.LbBonus26 = New System.Windows.Forms.Label()
        Me.LbBonus25 = New System.Windows.Forms.Label()
        Me.LbBonus24 = New System.Windows.Forms.Label()
        Me.LbBonus23 = New System.Windows.Forms.Label()
        Me.LbBonus22 = New System.Windows.Forms.Label()
        Me.LbBonus21 = New System.Windows.Forms.Label()
        Me.LbBonus20 = New System.Windows.Forms.Label()
        Me.LbBonus19 = New System.Windows.Forms.Label()
        Me.LbBonus18 = New System.Windows.Forms.Label()
        Me.LbBonus17 = New System.Windows.Forms.Label()
        Me.LbBonus16 = New System.Windows.Forms.Label()
        Me.LbBonus15 = New System.Windows.Forms.Label()
        Me.LbBonus14 = New System.Windows.Forms.Label()
        Me.LbBonus13 = New System.Windows.Forms.Label()
        Me.LbBonus12 = New System.Windows.Forms.Label()
        Me.LbBonus11 = New System.Windows.Forms.Label()
        Me.LbBonus10 = New System.Windows.Forms.Label()
        Me.LbBonus9 = New System.Windows.Forms.Label()
        Me.LbBonus8 = New System.Windows.Forms.Label()
        Me.LbBonus7 = New System.Windows.Forms.Label()
        Me.LbBonus6 = New System.Windows.Forms.Label()
        Me.LbBonus5 = New System.Windows.Forms.Label()
        Me.LbBonus4 = New System.Windows.Forms.Label()
        Me.LbBonus3 = New System.Windows.Forms.Label()
        Me.LbBonus2 = New System.Windows.Forms.Label()
        Me.LbBonus1 = New System.Windows.Forms.Label()
        Me.TbResult30 = New System.Windows.Forms.TextBox()
        Me.TbResult25 = New System.Windows.Forms.TextBox()
        Me.TbResult20 = New System.Windows.Forms.TextBox()
        Me.TbResult15 = New System.Windows.Forms.TextBox()
        Me.TbResult10 = New System.Windows.Forms.TextBox()
        Me.TbResult5 = New System.Windows.Forms.TextBox()
        Me.TbResult29 = New System.Windows.Forms.TextBox()
        Me.TbResult24 = New System.Windows.Forms.TextBox()
        Me.TbResult19 = New System.Windows.Forms.TextBox()
        Me.TbResult14 = New System.Windows.Forms.TextBox()
        Me.TbResult9 = New System.Windows.Forms.TextBox()
        Me.TbResult4 = New System.Windows.Forms.TextBox()
        Me.TbResult28 = New System.Windows.Forms.TextBox()
        Me.TbResult23 = New System.Windows.Forms.TextBox()
        Me.TbResult18 = New System.Windows.Forms.TextBox()
        Me.TbResult13 = New System.Windows.Forms.TextBox()
        Me.TbResult8 = New System.Windows.Forms.TextBox()
        Me.TbResult3 = New System.Windows.Forms.TextBox()
        Me.TbResult27 = New System.Windows.Forms.TextBox()
        Me.TbResult22 = New System.Windows.Forms.TextBox()
        Me.TbResult17 = New System.Windows.Forms.TextBox()
        Me.TbResult12 = New System.Windows.Forms.TextBox()
        Me.TbResult7 = New System.Windows.Forms.TextBox()
        Me.TbResult2 = New System.Windows.Forms.TextBox()
        Me.TbResult26 = New System.Windows.Forms.TextBox()
        Me.TbResult21 = New System.Windows.Forms.TextBox()
        Me.TbResult16 = New System.Windows.Forms.TextBox()
        Me.TbResult11 = New System.Windows.Forms.TextBox()
        Me.TbResult6 = New System.Windows.Forms.TextBox()
        Me.TbResult1 = New System.Windows.Forms.TextBox()
        Me.LbResultTime176 = New System.Windows.Forms.Label()
        Me.LbResultTime151 = New System.Windows.Forms.Label()
        Me.LbResultTime155 = New System.Windows.Forms.Label()
        Me.LbResultTime179 = New System.Windows.Forms.Label()
        Me.LbResultTime154 = New System.Windows.Forms.Label()
        Me.LbResultTime178 = New System.Windows.Forms.Label()
        Me.LbResultTime153 = New System.Windows.Forms.Label()
        Me.LbResultTime177 = New System.Windows.Forms.Label()
        Me.LbResultTime152 = New System.Windows.Forms.Label()
        Me.LbResultTime175 = New System.Windows.Forms.Label()
        Me.LbResultTime170 = New System.Windows.Forms.Label()
        Me.LbResultTime165 = New System.Windows.Forms.Label()
        Me.LbResultTime160 = New System.Windows.Forms.Label()
        Me.LbResultTime174 = New System.Windows.Forms.Label()
        Me.LbResultTime169 = New System.Windows.Forms.Label()
        Me.LbResultTime150 = New System.Windows.Forms.Label()
        Me.LbResultTime164 = New System.Windows.Forms.Label()
        Me.LbResultTime145 = New System.Windows.Forms.Label()
        Me.LbResultTime159 = New System.Windows.Forms.Label()
        Me.LbResultTime140 = New System.Windows.Forms.Label()
        Me.LbResultTime173 = New System.Windows.Forms.Label()
        Me.LbResultTime135 = New System.Windows.Forms.Label()
        Me.LbResultTime168 = New System.Windows.Forms.Label()
        Me.LbResultTime130 = New System.Windows.Forms.Label()
        Me.LbResultTime163 = New System.Windows.Forms.Label()
        Me.LbResultTime125 = New System.Windows.Forms.Label()
        Me.LbResultTime158 = New System.Windows.Forms.Label()
        Me.LbResultTime149 = New System.Windows.Forms.Label()
        Me.LbResultTime172 = New System.Windows.Forms.Label()
        Me.LbResultTime144 = New System.Windows.Forms.Label()
        Me.LbResultTime167 = New System.Windows.Forms.Label()
        Me.LbResultTime139 = New System.Windows.Forms.Label()
        Me.LbResultTime162 = New System.Windows.Forms.Label()
        Me.LbResultTime134 = New System.Windows.Forms.Label()
        Me.LbResultTime157 = New System.Windows.Forms.Label()
        Me.LbResultTime129 = New System.Windows.Forms.Label()
        Me.LbResultTime171 = New System.Windows.Forms.Label()
        Me.LbResultTime124 = New System.Windows.Forms.Label()
        Me.LbResultTime166 = New System.Windows.Forms.Label()
        Me.LbResultTime148 = New System.Windows.Forms.Label()
        Me.LbResultTime161 = New System.Windows.Forms.Label()
        Me.LbResultTime143 = New System.Windows.Forms.Label()
        Me.LbResultTime156 = New System.Windows.Forms.Label()
        Me.LbResultTime138 = New System.Windows.Forms.Label()
        Me.LbResultTime133 = New System.Windows.Forms.Label()
        Me.LbResultTime128 = New System.Windows.Forms.Label()
        Me.LbResultTime123 = New System.Windows.Forms.Label()
        Me.LbResultTime147 = New System.Windows.Forms.Label()
        Me.LbResultTime142 = New System.Windows.Forms.Label()
        Me.LbResultTime137 = New System.Windows.Forms.Label()
        Me.LbResultTime132 = New System.Windows.Forms.Label()
        Me.LbResultTime127 = New System.Windows.Forms.Label()
        Me.LbResultTime122 = New System.Windows.Forms.Label()
        Me.LbResultTime146 = New System.Windows.Forms.Label()
        Me.LbResultTime141 = New System.Windows.Forms.Label()
        Me.LbResultTime136 = New System.Windows.Forms.Label()
        Me.LbResultTime131 = New System.Windows.Forms.Label()
        Me.LbResultTime126 = New System.Windows.Forms.Label()
        Me.LbResultTime121 = New System.Windows.Forms.Label()
        Me.LbResultTime120 = New System.Windows.Forms.Label()
        Me.LbResultTime115 = New System.Windows.Forms.Label()
        Me.LbResultTime110 = New System.Windows.Forms.Label()
        Me.LbResultTime105 = New System.Windows.Forms.Label()
        Me.LbResultTime100 = New System.Windows.Forms.Label()
        Me.LbResultTime95 = New System.Windows.Forms.Label()
        Me.LbResultTime119 = New System.Windows.Forms.Label()
        Me.LbResultTime114 = New System.Windows.Forms.Label()
        Me.LbResultTime109 = New System.Windows.Forms.Label()
        Me.LbResultTime104 = New System.Windows.Forms.Label()
        Me.LbResultTime99 = New System.Windows.Forms.Label()
        Me.LbResultTime94 = New System.Windows.Forms.Label()
        Me.LbResultTime118 = New System.Windows.Forms.Label()
        Me.LbResultTime113 = New System.Windows.Forms.Label()
        Me.LbResultTime108 = New System.Windows.Forms.Label()
        Me.LbResultTime103 = New System.Windows.Forms.Label()
        Me.LbResultTime98 = New System.Windows.Forms.Label()
        Me.LbResultTime93 = New System.Windows.Forms.Label()
        Me.LbResultTime117 = New System.Windows.Forms.Label()
        Me.LbResultTime112 = New System.Windows.Forms.Label()
        Me.LbResultTime107 = New System.Windows.Forms.Label()
        Me.LbResultTime102 = New System.Windows.Forms.Label()
        Me.LbResultTime97 = New System.Windows.Forms.Label()
        Me.LbResultTime92 = New System.Windows.Forms.Label()
        Me.LbResultTime116 = New System.Windows.Forms.Label()
        Me.LbResultTime111 = New System.Windows.Forms.Label()
        Me.LbResultTime106 = New System.Windows.Forms.Label()
        Me.LbResultTime101 = New System.Windows.Forms.Label()
        Me.LbResultTime96 = New System.Windows.Forms.Label()
        Me.LbResultTime91 = New System.Windows.Forms.Label()
        Me.LbResultTime90 = New System.Windows.Forms.Label()
        Me.LbResultTime85 = New System.Windows.Forms.Label()
        Me.LbResultTime80 = New System.Windows.Forms.Label()
        Me.LbResultTime70 = New System.Windows.Forms.Label()
        Me.LbResultTime65 = New System.Windows.Forms.Label()
        Me.LbResultTime89 = New System.Windows.Forms.Label()
        Me.LbResultTime84 = New System.Windows.Forms.Label()
        Me.LbResultTime79 = New System.Windows.Forms.Label()
        Me.LbResultTime74 = New System.Windows.Forms.Label()
        Me.LbResultTime69 = New System.Windows.Forms.Label()
        Me.LbResultTime64 = New System.Windows.Forms.Label()
        Me.LbResultTime88 = New System.Windows.Forms.Label()
        Me.LbResultTime83 = New System.Windows.Forms.Label()
        Me.LbResultTime78 = New System.Windows.Forms.Label()
        Me.LbResultTime73 = New System.Windows.Forms.Label()
        Me.LbResultTime68 = New System.Windows.Forms.Label()
        Me.LbResultTime63 = New System.Windows.Forms.Label()
        Me.LbResultTime87 = New System.Windows.Forms.Label()
        Me.LbResultTime82 = New System.Windows.Forms.Label()
        Me.LbResultTime77 = New System.Windows.Forms.Label()
        Me.LbResultTime72 = New System.Windows.Forms.Label()
        Me.LbResultTime67 = New System.Windows.Forms.Label()
        Me.LbResultTime62 = New System.Windows.Forms.Label()
        Me.LbResultTime86 = New System.Windows.Forms.Label()
        Me.LbResultTime81 = New System.Windows.Forms.Label()
        Me.LbResultTime76 = New System.Windows.Forms.Label()
        Me.LbResultTime71 = New System.Windows.Forms.Label()
        Me.LbResultTime66 = New System.Windows.Forms.Label()
        Me.LbResultTime61 = New System.Windows.Forms.Label()
        Me.LbResultTime60 = New System.Windows.Forms.Label()
        Me.LbResultTime55 = New System.Windows.Forms.Label()
        Me.LbResultTime50 = New System.Windows.Forms.Label()
        Me.LbResultTime45 = New System.Windows.Forms.Label()
        Me.LbResultTime40 = New System.Windows.Forms.Label()
        Me.LbResultTime35 = New System.Windows.Forms.Label()
        Me.LbResultTime59 = New System.Windows.Forms.Label()
        Me.LbResultTime54 = New System.Windows.Forms.Label()
        Me.LbResultTime49 = New System.Windows.Forms.Label()
        Me.LbResultTime44 = New System.Windows.Forms.Label()
        Me.LbResultTime39 = New System.Windows.Forms.Label()
        Me.LbResultTime34 = New System.Windows.Forms.Label()
        Me.LbResultTime58 = New System.Windows.Forms.Label()
        Me.LbResultTime53 = New System.Windows.Forms.Label()
        Me.LbResultTime48 = New System.Windows.Forms.Label()
        Me.LbResultTime43 = New System.Windows.Forms.Label()
        Me.LbResultTime38 = New System.Windows.Forms.Label()
        Me.LbResultTime33 = New System.Windows.Forms.Label()
        Me.LbResultTime57 = New System.Windows.Forms.Label()
        Me.LbResultTime52 = New System.Windows.Forms.Label()
        Me.LbResultTime47 = New System.Windows.Forms.Label()
        Me.LbResultTime42 = New System.Windows.Forms.Label()
        Me.LbResultTime37 = New System.Windows.Forms.Label()
        Me.LbResultTime32 = New System.Windows.Forms.Label()
        Me.LbResultTime56 = New System.Windows.Forms.Label()
        Me.LbResultTime51 = New System.Windows.Forms.Label()
        Me.LbResultTime46 = New System.Windows.Forms.Label()
        Me.LbResultTime41 = New System.Windows.Forms.Label()
        Me.LbResultTime36 = New System.Windows.Forms.Label()
        Me.LbResultTime31 = New System.Windows.Forms.Label()
        Me.LbResultTime30 = New System.Windows.Forms.Label()
        Me.LbResultTime25 = New System.Windows.Forms.Label()
        Me.LbResultTime20 = New System.Windows.Forms.Label()
        Me.LbResultTime15 = New System.Windows.Forms.Label()
        Me.LbResultTime10 = New System.Windows.Forms.Label()
        Me.LbResultTime5 = New System.Windows.Forms.Label()
        Me.LbResultTime29 = New System.Windows.Forms.Label()
        Me.LbResultTime24 = New System.Windows.Forms.Label()
        Me.LbResultTime19 = New System.Windows.Forms.Label()
        Me.LbResultTime14 = New System.Windows.Forms.Label()
        Me.LbResultTime9 = New System.Windows.Forms.Label()
        Me.LbResultTime4 = New System.Windows.Forms.Label()
        Me.LbResultTime28 = New System.Windows.Forms.Label()
        Me.LbResultTime23 = New System.Windows.Forms.Label()
        Me.LbResultTime18 = New System.Windows.Forms.Label()
        Me.LbResultTime13 = New System.Windows.Forms.Label()
        Me.LbResultTime8 = New System.Windows.Forms.Label()
        Me.LbResultTime3 = New System.Windows.Forms.Label()
        Me.LbResultTime27 = New System.Windows.Forms.Label()
        Me.LbResultTime22 = New System.Windows.Forms.Label()
        Me.LbResultTime17 = New System.Windows.Forms.Label()
        Me.LbResultTime12 = New System.Windows.Forms.Label()
        Me.LbResultTime7 = New System.Windows.Forms.Label()
        Me.LbResultTime2 = New System.Windows.Forms.Label()
        Me.LbResultTime26 = New System.Windows.Forms.Label()
        Me.LbResultTime21 = New System.Windows.Forms.Label()
        Me.LbResultTime16 = New System.Windows.Forms.Label()
        Me.LbResultTime11 = New System.Windows.Forms.Label()
        Me.LbResultTime6 = New System.Windows.Forms.Label()
        Me.LbResultTime1 = New System.Windows.Forms.Label()
        Me.TbResult75 = New System.Windows.Forms.TextBox()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnAnyDesk = New System.Windows.Forms.Button()
        Me.BtnReport = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnBetDetails = New System.Windows.Forms.Button()
        Me.BtnClaim = New System.Windows.Forms.Button()
        Me.LbTSNLabel = New System.Windows.Forms.Label()
        Me.Lb200 = New System.Windows.Forms.Label()
        Me.LbX = New System.Windows.Forms.Label()
        Me.LbEqual = New System.Windows.Forms.Label()
        Me.PnlTSN = New System.Windows.Forms.Panel()
        Me.Lbresulttm = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnUpdateResult = New System.Windows.Forms.Button()
        Me.BtnResult = New System.Windows.Forms.Button()
        CType(Me.PbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PnlResultPanelContainer.SuspendLayout()
        Me.PnlResultPanel.SuspendLayout()
        Me.PnlTSN.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PbLogo
        '
        Me.PbLogo.BackColor = System.Drawing.Color.Transparent
        Me.PbLogo.Location = New System.Drawing.Point(326, 4)
        Me.PbLogo.Name = "PbLogo"
        Me.PbLogo.Size = New System.Drawing.Size(297, 96)
        Me.PbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PbLogo.TabIndex = 0
        Me.PbLogo.TabStop = False
        '
        'lbNoAnimation
        '
        Me.lbNoAnimation.AutoSize = True
        Me.lbNoAnimation.BackColor = System.Drawing.Color.Transparent
        Me.lbNoAnimation.ForeColor = System.Drawing.Color.White
        Me.lbNoAnimation.Location = New System.Drawing.Point(12, 9)
        Me.lbNoAnimation.Name = "lbNoAnimation"
        Me.lbNoAnimation.Size = New System.Drawing.Size(70, 13)
        Me.lbNoAnimation.TabIndex = 1
        Me.lbNoAnimation.Text = "No Animation"
        Me.lbNoAnimation.Visible = False
        '
        'CkbNoAnimation
        '
        Me.CkbNoAnimation.AutoSize = True
        Me.CkbNoAnimation.Location = New System.Drawing.Point(93, 12)
        Me.CkbNoAnimation.Name = "CkbNoAnimation"
        Me.CkbNoAnimation.Size = New System.Drawing.Size(15, 14)
        Me.CkbNoAnimation.TabIndex = 2
        Me.CkbNoAnimation.UseVisualStyleBackColor = True
        Me.CkbNoAnimation.Visible = False
        '
        'LbPhone
        '
        Me.LbPhone.AutoSize = True
        Me.LbPhone.BackColor = System.Drawing.Color.Transparent
        Me.LbPhone.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPhone.ForeColor = System.Drawing.Color.White
        Me.LbPhone.Location = New System.Drawing.Point(12, 37)
        Me.LbPhone.Name = "LbPhone"
        Me.LbPhone.Size = New System.Drawing.Size(138, 25)
        Me.LbPhone.TabIndex = 3
        Me.LbPhone.Text = "55501 23456"
        Me.LbPhone.Visible = False
        '
        'LbTimeLeftLabel
        '
        Me.LbTimeLeftLabel.AutoSize = True
        Me.LbTimeLeftLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbTimeLeftLabel.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTimeLeftLabel.ForeColor = System.Drawing.Color.White
        Me.LbTimeLeftLabel.Location = New System.Drawing.Point(3, 58)
        Me.LbTimeLeftLabel.Name = "LbTimeLeftLabel"
        Me.LbTimeLeftLabel.Size = New System.Drawing.Size(139, 32)
        Me.LbTimeLeftLabel.TabIndex = 4
        Me.LbTimeLeftLabel.Text = "Time Left:"
        '
        'LbTimeLeft
        '
        Me.LbTimeLeft.AutoSize = True
        Me.LbTimeLeft.BackColor = System.Drawing.Color.Transparent
        Me.LbTimeLeft.Font = New System.Drawing.Font("Times New Roman", 25.71428!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTimeLeft.ForeColor = System.Drawing.Color.White
        Me.LbTimeLeft.Location = New System.Drawing.Point(137, 46)
        Me.LbTimeLeft.Name = "LbTimeLeft"
        Me.LbTimeLeft.Size = New System.Drawing.Size(166, 45)
        Me.LbTimeLeft.TabIndex = 5
        Me.LbTimeLeft.Text = "01:03:03"
        '
        'LbTime
        '
        Me.LbTime.AutoSize = True
        Me.LbTime.BackColor = System.Drawing.Color.Transparent
        Me.LbTime.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTime.ForeColor = System.Drawing.Color.White
        Me.LbTime.Location = New System.Drawing.Point(621, 60)
        Me.LbTime.Name = "LbTime"
        Me.LbTime.Size = New System.Drawing.Size(144, 25)
        Me.LbTime.TabIndex = 6
        Me.LbTime.Text = "01:03:03 AM"
        '
        'LbDrawTimeLabel
        '
        Me.LbDrawTimeLabel.AutoSize = True
        Me.LbDrawTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbDrawTimeLabel.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDrawTimeLabel.ForeColor = System.Drawing.Color.White
        Me.LbDrawTimeLabel.Location = New System.Drawing.Point(803, 66)
        Me.LbDrawTimeLabel.Name = "LbDrawTimeLabel"
        Me.LbDrawTimeLabel.Size = New System.Drawing.Size(61, 25)
        Me.LbDrawTimeLabel.TabIndex = 7
        Me.LbDrawTimeLabel.Text = "ADV"
        '
        'LbAgentIdLabel
        '
        Me.LbAgentIdLabel.AutoSize = True
        Me.LbAgentIdLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentIdLabel.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentIdLabel.ForeColor = System.Drawing.Color.White
        Me.LbAgentIdLabel.Location = New System.Drawing.Point(670, 12)
        Me.LbAgentIdLabel.Name = "LbAgentIdLabel"
        Me.LbAgentIdLabel.Size = New System.Drawing.Size(139, 25)
        Me.LbAgentIdLabel.TabIndex = 8
        Me.LbAgentIdLabel.Text = "AGENT ID :"
        '
        'LbAgentId
        '
        Me.LbAgentId.AutoSize = True
        Me.LbAgentId.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentId.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentId.ForeColor = System.Drawing.Color.White
        Me.LbAgentId.Location = New System.Drawing.Point(810, 12)
        Me.LbAgentId.Name = "LbAgentId"
        Me.LbAgentId.Size = New System.Drawing.Size(84, 25)
        Me.LbAgentId.TabIndex = 9
        Me.LbAgentId.Text = "520163"
        '
        'LbAgentName
        '
        Me.LbAgentName.AutoSize = True
        Me.LbAgentName.BackColor = System.Drawing.Color.Transparent
        Me.LbAgentName.Font = New System.Drawing.Font("Times New Roman", 14.14286!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbAgentName.ForeColor = System.Drawing.Color.White
        Me.LbAgentName.Location = New System.Drawing.Point(738, 32)
        Me.LbAgentName.Name = "LbAgentName"
        Me.LbAgentName.Size = New System.Drawing.Size(114, 25)
        Me.LbAgentName.TabIndex = 10
        Me.LbAgentName.Text = "ABCD123"
        '
        'CbDrawTime
        '
        Me.CbDrawTime.BackColor = System.Drawing.Color.DimGray
        Me.CbDrawTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbDrawTime.Enabled = False
        Me.CbDrawTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CbDrawTime.Font = New System.Drawing.Font("Times New Roman", 16.07143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDrawTime.ForeColor = System.Drawing.Color.White
        Me.CbDrawTime.FormattingEnabled = True
        Me.CbDrawTime.IntegralHeight = False
        Me.CbDrawTime.ItemHeight = 29
        Me.CbDrawTime.Location = New System.Drawing.Point(873, 59)
        Me.CbDrawTime.Name = "CbDrawTime"
        Me.CbDrawTime.Size = New System.Drawing.Size(146, 37)
        Me.CbDrawTime.TabIndex = 11
        '
        'LbTicket
        '
        Me.LbTicket.BackColor = System.Drawing.Color.White
        Me.LbTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbTicket.Location = New System.Drawing.Point(783, 1)
        Me.LbTicket.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.LbTicket.Name = "LbTicket"
        Me.LbTicket.Size = New System.Drawing.Size(82, 29)
        Me.LbTicket.TabIndex = 5
        Me.LbTicket.Text = "0"
        Me.LbTicket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbTsnResult
        '
        Me.TbTsnResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTsnResult.Location = New System.Drawing.Point(899, 0)
        Me.TbTsnResult.Margin = New System.Windows.Forms.Padding(0)
        Me.TbTsnResult.Multiline = True
        Me.TbTsnResult.Name = "TbTsnResult"
        Me.TbTsnResult.Size = New System.Drawing.Size(81, 32)
        Me.TbTsnResult.TabIndex = 1
        Me.TbTsnResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TbTSN
        '
        Me.TbTSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbTSN.Location = New System.Drawing.Point(267, 0)
        Me.TbTSN.Margin = New System.Windows.Forms.Padding(0)
        Me.TbTSN.Multiline = True
        Me.TbTSN.Name = "TbTSN"
        Me.TbTSN.Size = New System.Drawing.Size(181, 32)
        Me.TbTSN.TabIndex = 0
        Me.TbTSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnStart
        '
        Me.BtnStart.FlatAppearance.BorderSize = 0
        Me.BtnStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart.Image = CType(resources.GetObject("BtnStart.Image"), System.Drawing.Image)
        Me.BtnStart.Location = New System.Drawing.Point(114, 11)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(103, 22)
        Me.BtnStart.TabIndex = 21
        Me.BtnStart.UseVisualStyleBackColor = True
        Me.BtnStart.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LbCurrentDraw)
        Me.Panel1.Controls.Add(Me.LbWinRs)
        Me.Panel1.Controls.Add(Me.LbWinLabel)
        Me.Panel1.Controls.Add(Me.LbStardigitRs)
        Me.Panel1.Controls.Add(Me.LbStardigitLabel)
        Me.Panel1.Location = New System.Drawing.Point(90, 188)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(664, 26)
        Me.Panel1.TabIndex = 23
        Me.Panel1.Visible = False
        '
        'LbCurrentDraw
        '
        Me.LbCurrentDraw.AutoSize = True
        Me.LbCurrentDraw.BackColor = System.Drawing.Color.Transparent
        Me.LbCurrentDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbCurrentDraw.Location = New System.Drawing.Point(192, 4)
        Me.LbCurrentDraw.Name = "LbCurrentDraw"
        Me.LbCurrentDraw.Size = New System.Drawing.Size(103, 20)
        Me.LbCurrentDraw.TabIndex = 15
        Me.LbCurrentDraw.Text = "Current Draw"
        '
        'LbWinRs
        '
        Me.LbWinRs.AutoSize = True
        Me.LbWinRs.BackColor = System.Drawing.Color.Transparent
        Me.LbWinRs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinRs.ForeColor = System.Drawing.Color.Red
        Me.LbWinRs.Location = New System.Drawing.Point(540, 2)
        Me.LbWinRs.Name = "LbWinRs"
        Me.LbWinRs.Size = New System.Drawing.Size(82, 24)
        Me.LbWinRs.TabIndex = 14
        Me.LbWinRs.Text = "RS. 160"
        '
        'LbWinLabel
        '
        Me.LbWinLabel.AutoSize = True
        Me.LbWinLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbWinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbWinLabel.ForeColor = System.Drawing.Color.Red
        Me.LbWinLabel.Location = New System.Drawing.Point(488, 2)
        Me.LbWinLabel.Name = "LbWinLabel"
        Me.LbWinLabel.Size = New System.Drawing.Size(61, 24)
        Me.LbWinLabel.TabIndex = 13
        Me.LbWinLabel.Text = "WIN :"
        '
        'LbStardigitRs
        '
        Me.LbStardigitRs.AutoSize = True
        Me.LbStardigitRs.BackColor = System.Drawing.Color.Transparent
        Me.LbStardigitRs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStardigitRs.ForeColor = System.Drawing.Color.Red
        Me.LbStardigitRs.Location = New System.Drawing.Point(113, 2)
        Me.LbStardigitRs.Name = "LbStardigitRs"
        Me.LbStardigitRs.Size = New System.Drawing.Size(52, 24)
        Me.LbStardigitRs.TabIndex = 12
        Me.LbStardigitRs.Text = "Rs. 2"
        '
        'LbStardigitLabel
        '
        Me.LbStardigitLabel.AutoSize = True
        Me.LbStardigitLabel.BackColor = System.Drawing.Color.Transparent
        Me.LbStardigitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbStardigitLabel.ForeColor = System.Drawing.Color.Red
        Me.LbStardigitLabel.Location = New System.Drawing.Point(11, 2)
        Me.LbStardigitLabel.Name = "LbStardigitLabel"
        Me.LbStardigitLabel.Size = New System.Drawing.Size(107, 24)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
    End Sub
    Friend WithEvents PbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lbNoAnimation As System.Windows.Forms.Label
    Friend WithEvents CkbNoAnimation As System.Windows.Forms.CheckBox
    Friend WithEvents LbPhone As System.Windows.Forms.Label
    Friend WithEvents LbTimeLeftLabel As System.Windows.Forms.Label
    Friend WithEvents LbTimeLeft As System.Windows.Forms.Label
    Friend WithEvents LbTime As System.Windows.Forms.Label
    Friend WithEvents LbDrawTimeLabel As System.Windows.Forms.Label
    Friend WithEvents LbAgentIdLabel As System.Windows.Forms.Label
    Friend WithEvents LbAgentId As System.Windows.Forms.Label
    Friend WithEvents LbAgentName As System.Windows.Forms.Label
    Friend WithEvents CbDrawTime As System.Windows.Forms.ComboBox
    Friend WithEvents LbTicket As System.Windows.Forms.Label
    Friend WithEvents TbTsnResult As System.Windows.Forms.TextBox
    Friend WithEvents TbTSN As System.Windows.Forms.TextBox
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LbCurrentDraw As System.Windows.Forms.Label
    Friend WithEvents LbWinRs As System.Windows.Forms.Label
    Friend WithEvents LbWinLabel As System.Windows.Forms.Label
    Friend WithEvents LbStardigitRs As System.Windows.Forms.Label
    Friend WithEvents LbStardigitLabel As System.Windows.Forms.Label
    Friend WithEvents Tb00 As System.Windows.Forms.TextBox
    Friend WithEvents Tb01 As System.Windows.Forms.TextBox
    Friend WithEvents Tb02 As System.Windows.Forms.TextBox
    Friend WithEvents Tb03 As System.Windows.Forms.TextBox
    Friend WithEvents Tb04 As System.Windows.Forms.TextBox
    Friend WithEvents Tb05 As System.Windows.Forms.TextBox
    Friend WithEvents Tb06 As System.Windows.Forms.TextBox
    Friend WithEvents Tb07 As System.Windows.Forms.TextBox
    Friend WithEvents Tb08 As System.Windows.Forms.TextBox
    Friend WithEvents Tb09 As System.Windows.Forms.TextBox
    Friend WithEvents TbE0 As System.Windows.Forms.TextBox
    Friend WithEvents Tb0009 As System.Windows.Forms.TextBox
    Friend WithEvents Lb00 As System.Windows.Forms.Label
    Friend WithEvents Lb01 As System.Windows.Forms.Label
    Friend WithEvents Lb02 As System.Windows.Forms.Label
    Friend WithEvents Lb03 As System.Windows.Forms.Label
    Friend WithEvents Lb04 As System.Windows.Forms.Label
    Friend WithEvents Lb05 As System.Windows.Forms.Label
    Friend WithEvents Lb06 As System.Windows.Forms.Label
    Friend WithEvents Lb07 As System.Windows.Forms.Label
    Friend WithEvents Lb08 As System.Windows.Forms.Label
    Friend WithEvents Lb09 As System.Windows.Forms.Label
    Friend WithEvents LbE0 As System.Windows.Forms.Label
    Friend WithEvents Lb0009 As System.Windows.Forms.Label
    Friend WithEvents Lb0 As System.Windows.Forms.Label
    Friend WithEvents Lb1 As System.Windows.Forms.Label
    Friend WithEvents Lb1019 As System.Windows.Forms.Label
    Friend WithEvents LbE1 As System.Windows.Forms.Label
    Friend WithEvents Lb19 As System.Windows.Forms.Label
    Friend WithEvents Lb18 As System.Windows.Forms.Label
    Friend WithEvents Lb17 As System.Windows.Forms.Label
    Friend WithEvents Lb16 As System.Windows.Forms.Label
    Friend WithEvents Lb15 As System.Windows.Forms.Label
    Friend WithEvents Lb14 As System.Windows.Forms.Label
    Friend WithEvents Lb13 As System.Windows.Forms.Label
    Friend WithEvents Lb12 As System.Windows.Forms.Label
    Friend WithEvents Lb11 As System.Windows.Forms.Label
    Friend WithEvents Lb10 As System.Windows.Forms.Label
    Friend WithEvents Tb1019 As System.Windows.Forms.TextBox
    Friend WithEvents TbE1 As System.Windows.Forms.TextBox
    Friend WithEvents Tb19 As System.Windows.Forms.TextBox
    Friend WithEvents Tb18 As System.Windows.Forms.TextBox
    Friend WithEvents Tb17 As System.Windows.Forms.TextBox
    Friend WithEvents Tb16 As System.Windows.Forms.TextBox
    Friend WithEvents Tb15 As System.Windows.Forms.TextBox
    Friend WithEvents Tb14 As System.Windows.Forms.TextBox
    Friend WithEvents Tb13 As System.Windows.Forms.TextBox
    Friend WithEvents Tb12 As System.Windows.Forms.TextBox
    Friend WithEvents Tb11 As System.Windows.Forms.TextBox
    Friend WithEvents Tb10 As System.Windows.Forms.TextBox
    Friend WithEvents Lb2 As System.Windows.Forms.Label
    Friend WithEvents Lb2029 As System.Windows.Forms.Label
    Friend WithEvents LbE2 As System.Windows.Forms.Label
    Friend WithEvents Lb29 As System.Windows.Forms.Label
    Friend WithEvents Lb28 As System.Windows.Forms.Label
    Friend WithEvents Lb27 As System.Windows.Forms.Label
    Friend WithEvents Lb26 As System.Windows.Forms.Label
    Friend WithEvents Lb25 As System.Windows.Forms.Label
    Friend WithEvents Lb24 As System.Windows.Forms.Label
    Friend WithEvents Lb23 As System.Windows.Forms.Label
    Friend WithEvents Lb22 As System.Windows.Forms.Label
    Friend WithEvents Lb21 As System.Windows.Forms.Label
    Friend WithEvents Lb20 As System.Windows.Forms.Label
    Friend WithEvents Tb2029 As System.Windows.Forms.TextBox
    Friend WithEvents TbE2 As System.Windows.Forms.TextBox
    Friend WithEvents Tb29 As System.Windows.Forms.TextBox
    Friend WithEvents Tb28 As System.Windows.Forms.TextBox
    Friend WithEvents Tb27 As System.Windows.Forms.TextBox
    Friend WithEvents Tb26 As System.Windows.Forms.TextBox
    Friend WithEvents Tb25 As System.Windows.Forms.TextBox
    Friend WithEvents Tb24 As System.Windows.Forms.TextBox
    Friend WithEvents Tb23 As System.Windows.Forms.TextBox
    Friend WithEvents Tb22 As System.Windows.Forms.TextBox
    Friend WithEvents Tb21 As System.Windows.Forms.TextBox
    Friend WithEvents Tb20 As System.Windows.Forms.TextBox
    Friend WithEvents Lb3 As System.Windows.Forms.Label
    Friend WithEvents Lb3039 As System.Windows.Forms.Label
    Friend WithEvents LbE3 As System.Windows.Forms.Label
    Friend WithEvents Lb39 As System.Windows.Forms.Label
    Friend WithEvents Lb38 As System.Windows.Forms.Label
    Friend WithEvents Lb37 As System.Windows.Forms.Label
    Friend WithEvents Lb36 As System.Windows.Forms.Label
    Friend WithEvents Lb35 As System.Windows.Forms.Label
    Friend WithEvents Lb34 As System.Windows.Forms.Label
    Friend WithEvents Lb33 As System.Windows.Forms.Label
    Friend WithEvents Lb32 As System.Windows.Forms.Label
    Friend WithEvents Lb31 As System.Windows.Forms.Label
    Friend WithEvents Lb30 As System.Windows.Forms.Label
    Friend WithEvents Tb3039 As System.Windows.Forms.TextBox
    Friend WithEvents TbE3 As System.Windows.Forms.TextBox
    Friend WithEvents Tb39 As System.Windows.Forms.TextBox
    Friend WithEvents Tb38 As System.Windows.Forms.TextBox
    Friend WithEvents Tb37 As System.Windows.Forms.TextBox
    Friend WithEvents Tb36 As System.Windows.Forms.TextBox
    Friend WithEvents Tb35 As System.Windows.Forms.TextBox
    Friend WithEvents Tb34 As System.Windows.Forms.TextBox
    Friend WithEvents Tb33 As System.Windows.Forms.TextBox
    Friend WithEvents Tb32 As System.Windows.Forms.TextBox
    Friend WithEvents Tb31 As System.Windows.Forms.TextBox
    Friend WithEvents Tb30 As System.Windows.Forms.TextBox
    Friend WithEvents Lb4 As System.Windows.Forms.Label
    Friend WithEvents Lb4049 As System.Windows.Forms.Label
    Friend WithEvents LbE4 As System.Windows.Forms.Label
    Friend WithEvents Lb49 As System.Windows.Forms.Label
    Friend WithEvents Lb48 As System.Windows.Forms.Label
    Friend WithEvents Lb47 As System.Windows.Forms.Label
    Friend WithEvents Lb46 As System.Windows.Forms.Label
    Friend WithEvents Lb45 As System.Windows.Forms.Label
    Friend WithEvents Lb44 As System.Windows.Forms.Label
    Friend WithEvents Lb43 As System.Windows.Forms.Label
    Friend WithEvents Lb42 As System.Windows.Forms.Label
    Friend WithEvents Lb41 As System.Windows.Forms.Label
    Friend WithEvents Lb40 As System.Windows.Forms.Label
    Friend WithEvents Tb4049 As System.Windows.Forms.TextBox
    Friend WithEvents TbE4 As System.Windows.Forms.TextBox
    Friend WithEvents Tb49 As System.Windows.Forms.TextBox
    Friend WithEvents Tb48 As System.Windows.Forms.TextBox
    Friend WithEvents Tb47 As System.Windows.Forms.TextBox
    Friend WithEvents Tb46 As System.Windows.Forms.TextBox
    Friend WithEvents Tb45 As System.Windows.Forms.TextBox
    Friend WithEvents Tb44 As System.Windows.Forms.TextBox
    Friend WithEvents Tb43 As System.Windows.Forms.TextBox
    Friend WithEvents Tb42 As System.Windows.Forms.TextBox
    Friend WithEvents Tb41 As System.Windows.Forms.TextBox
    Friend WithEvents Tb40 As System.Windows.Forms.TextBox
    Friend WithEvents Lb5 As System.Windows.Forms.Label
    Friend WithEvents Lb5059 As System.Windows.Forms.Label
    Friend WithEvents LbE5 As System.Windows.Forms.Label
    Friend WithEvents Lb59 As System.Windows.Forms.Label
    Friend WithEvents Lb58 As System.Windows.Forms.Label
    Friend WithEvents Lb57 As System.Windows.Forms.Label
    Friend WithEvents Lb56 As System.Windows.Forms.Label
    Friend WithEvents Lb55 As System.Windows.Forms.Label
    Friend WithEvents Lb54 As System.Windows.Forms.Label
    Friend WithEvents Lb53 As System.Windows.Forms.Label
    Friend WithEvents Lb52 As System.Windows.Forms.Label
    Friend WithEvents Lb51 As System.Windows.Forms.Label
    Friend WithEvents Lb50 As System.Windows.Forms.Label
    Friend WithEvents Tb5059 As System.Windows.Forms.TextBox
    Friend WithEvents TbE5 As System.Windows.Forms.TextBox
    Friend WithEvents Tb59 As System.Windows.Forms.TextBox
    Friend WithEvents Tb58 As System.Windows.Forms.TextBox
    Friend WithEvents Tb57 As System.Windows.Forms.TextBox
    Friend WithEvents Tb56 As System.Windows.Forms.TextBox
    Friend WithEvents Tb55 As System.Windows.Forms.TextBox
    Friend WithEvents Tb54 As System.Windows.Forms.TextBox
    Friend WithEvents Tb53 As System.Windows.Forms.TextBox
    Friend WithEvents Tb52 As System.Windows.Forms.TextBox
    Friend WithEvents Tb51 As System.Windows.Forms.TextBox
    Friend WithEvents Tb50 As System.Windows.Forms.TextBox
    Friend WithEvents Lb6 As System.Windows.Forms.Label
    Friend WithEvents Lb6069 As System.Windows.Forms.Label
    Friend WithEvents LbE6 As System.Windows.Forms.Label
    Friend WithEvents Lb69 As System.Windows.Forms.Label
    Friend WithEvents Lb68 As System.Windows.Forms.Label
    Friend WithEvents Lb67 As System.Windows.Forms.Label
    Friend WithEvents Lb66 As System.Windows.Forms.Label
    Friend WithEvents Lb65 As System.Windows.Forms.Label
    Friend WithEvents Lb64 As System.Windows.Forms.Label
    Friend WithEvents Lb63 As System.Windows.Forms.Label
    Friend WithEvents Lb62 As System.Windows.Forms.Label
    Friend WithEvents Lb61 As System.Windows.Forms.Label
    Friend WithEvents Lb60 As System.Windows.Forms.Label
    Friend WithEvents Tb6069 As System.Windows.Forms.TextBox
    Friend WithEvents TbE6 As System.Windows.Forms.TextBox
    Friend WithEvents Tb69 As System.Windows.Forms.TextBox
    Friend WithEvents Tb68 As System.Windows.Forms.TextBox
    Friend WithEvents Tb67 As System.Windows.Forms.TextBox
    Friend WithEvents Tb66 As System.Windows.Forms.TextBox
    Friend WithEvents Tb65 As System.Windows.Forms.TextBox
    Friend WithEvents Tb64 As System.Windows.Forms.TextBox
    Friend WithEvents Tb63 As System.Windows.Forms.TextBox
    Friend WithEvents Tb62 As System.Windows.Forms.TextBox
    Friend WithEvents Tb61 As System.Windows.Forms.TextBox
    Friend WithEvents Tb60 As System.Windows.Forms.TextBox
    Friend WithEvents Lb7 As System.Windows.Forms.Label
    Friend WithEvents Lb7079 As System.Windows.Forms.Label
    Friend WithEvents LbE7 As System.Windows.Forms.Label
    Friend WithEvents Lb79 As System.Windows.Forms.Label
    Friend WithEvents Lb78 As System.Windows.Forms.Label
    Friend WithEvents Lb77 As System.Windows.Forms.Label
    Friend WithEvents Lb76 As System.Windows.Forms.Label
    Friend WithEvents Lb75 As System.Windows.Forms.Label
    Friend WithEvents Lb74 As System.Windows.Forms.Label
    Friend WithEvents Lb73 As System.Windows.Forms.Label
    Friend WithEvents Lb72 As System.Windows.Forms.Label
    Friend WithEvents Lb71 As System.Windows.Forms.Label
    Friend WithEvents Lb70 As System.Windows.Forms.Label
    Friend WithEvents Tb7079 As System.Windows.Forms.TextBox
    Friend WithEvents TbE7 As System.Windows.Forms.TextBox
    Friend WithEvents Tb79 As System.Windows.Forms.TextBox
    Friend WithEvents Tb78 As System.Windows.Forms.TextBox
    Friend WithEvents Tb77 As System.Windows.Forms.TextBox
    Friend WithEvents Tb76 As System.Windows.Forms.TextBox
    Friend WithEvents Tb75 As System.Windows.Forms.TextBox
    Friend WithEvents Tb74 As System.Windows.Forms.TextBox
    Friend WithEvents Tb73 As System.Windows.Forms.TextBox
    Friend WithEvents Tb72 As System.Windows.Forms.TextBox
    Friend WithEvents Tb71 As System.Windows.Forms.TextBox
    Friend WithEvents Tb70 As System.Windows.Forms.TextBox
    Friend WithEvents Lb8 As System.Windows.Forms.Label
    Friend WithEvents Lb8089 As System.Windows.Forms.Label
    Friend WithEvents LbE8 As System.Windows.Forms.Label
    Friend WithEvents Lb89 As System.Windows.Forms.Label
    Friend WithEvents Lb88 As System.Windows.Forms.Label
    Friend WithEvents Lb87 As System.Windows.Forms.Label
    Friend WithEvents Lb86 As System.Windows.Forms.Label
    Friend WithEvents Lb85 As System.Windows.Forms.Label
    Friend WithEvents Lb84 As System.Windows.Forms.Label
    Friend WithEvents Lb83 As System.Windows.Forms.Label
    Friend WithEvents Lb82 As System.Windows.Forms.Label
    Friend WithEvents Lb81 As System.Windows.Forms.Label
    Friend WithEvents Lb80 As System.Windows.Forms.Label
    Friend WithEvents Tb8089 As System.Windows.Forms.TextBox
    Friend WithEvents TbE8 As System.Windows.Forms.TextBox
    Friend WithEvents Tb89 As System.Windows.Forms.TextBox
    Friend WithEvents Tb88 As System.Windows.Forms.TextBox
    Friend WithEvents Tb87 As System.Windows.Forms.TextBox
    Friend WithEvents Tb86 As System.Windows.Forms.TextBox
    Friend WithEvents Tb85 As System.Windows.Forms.TextBox
    Friend WithEvents Tb84 As System.Windows.Forms.TextBox
    Friend WithEvents Tb83 As System.Windows.Forms.TextBox
    Friend WithEvents Tb82 As System.Windows.Forms.TextBox
    Friend WithEvents Tb81 As System.Windows.Forms.TextBox
    Friend WithEvents Tb80 As System.Windows.Forms.TextBox
    Friend WithEvents Lb9 As System.Windows.Forms.Label
    Friend WithEvents Lb9099 As System.Windows.Forms.Label
    Friend WithEvents LbE9 As System.Windows.Forms.Label
    Friend WithEvents Lb99 As System.Windows.Forms.Label
    Friend WithEvents Lb98 As System.Windows.Forms.Label
    Friend WithEvents Lb97 As System.Windows.Forms.Label
    Friend WithEvents Lb96 As System.Windows.Forms.Label
    Friend WithEvents Lb95 As System.Windows.Forms.Label
    Friend WithEvents Lb94 As System.Windows.Forms.Label
    Friend WithEvents Lb93 As System.Windows.Forms.Label
    Friend WithEvents Lb92 As System.Windows.Forms.Label
    Friend WithEvents Lb91 As System.Windows.Forms.Label
    Friend WithEvents Lb90 As System.Windows.Forms.Label
    Friend WithEvents Tb9099 As System.Windows.Forms.TextBox
    Friend WithEvents TbE9 As System.Windows.Forms.TextBox
    Friend WithEvents Tb99 As System.Windows.Forms.TextBox
    Friend WithEvents Tb98 As System.Windows.Forms.TextBox
    Friend WithEvents Tb97 As System.Windows.Forms.TextBox
    Friend WithEvents Tb96 As System.Windows.Forms.TextBox
    Friend WithEvents Tb95 As System.Windows.Forms.TextBox
    Friend WithEvents Tb94 As System.Windows.Forms.TextBox
    Friend WithEvents Tb93 As System.Windows.Forms.TextBox
    Friend WithEvents Tb92 As System.Windows.Forms.TextBox
    Friend WithEvents Tb91 As System.Windows.Forms.TextBox
    Friend WithEvents Tb90 As System.Windows.Forms.TextBox
    Friend WithEvents BtnLP As System.Windows.Forms.Button
    Friend WithEvents TbLP As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BtnDebug As System.Windows.Forms.Button
    Friend WithEvents PnlResultPanelContainer As System.Windows.Forms.Panel
    Friend WithEvents PnlResultPanel As System.Windows.Forms.Panel
    Friend WithEvents LbResultTime75 As System.Windows.Forms.Label
    Friend WithEvents LbBonus155 As System.Windows.Forms.Label
    Friend WithEvents LbBonus176 As System.Windows.Forms.Label
    Friend WithEvents LbBonus151 As System.Windows.Forms.Label
    Friend WithEvents LbBonus179 As System.Windows.Forms.Label
    Friend WithEvents LbBonus154 As System.Windows.Forms.Label
    Friend WithEvents TbResult176 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult151 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus178 As System.Windows.Forms.Label
    Friend WithEvents LbBonus153 As System.Windows.Forms.Label
    Friend WithEvents LbBonus177 As System.Windows.Forms.Label
    Friend WithEvents LbBonus152 As System.Windows.Forms.Label
    Friend WithEvents LbBonus175 As System.Windows.Forms.Label
    Friend WithEvents LbBonus150 As System.Windows.Forms.Label
    Friend WithEvents TbResult155 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus174 As System.Windows.Forms.Label
    Friend WithEvents LbBonus149 As System.Windows.Forms.Label
    Friend WithEvents LbBonus173 As System.Windows.Forms.Label
    Friend WithEvents LbBonus148 As System.Windows.Forms.Label
    Friend WithEvents TbResult179 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult154 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus172 As System.Windows.Forms.Label
    Friend WithEvents LbBonus147 As System.Windows.Forms.Label
    Friend WithEvents LbBonus171 As System.Windows.Forms.Label
    Friend WithEvents LbBonus146 As System.Windows.Forms.Label
    Friend WithEvents TbResult178 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult153 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus170 As System.Windows.Forms.Label
    Friend WithEvents LbBonus145 As System.Windows.Forms.Label
    Friend WithEvents LbBonus169 As System.Windows.Forms.Label
    Friend WithEvents LbBonus144 As System.Windows.Forms.Label
    Friend WithEvents TbResult177 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult152 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus168 As System.Windows.Forms.Label
    Friend WithEvents LbBonus143 As System.Windows.Forms.Label
    Friend WithEvents LbBonus167 As System.Windows.Forms.Label
    Friend WithEvents LbBonus142 As System.Windows.Forms.Label
    Friend WithEvents LbBonus166 As System.Windows.Forms.Label
    Friend WithEvents LbBonus141 As System.Windows.Forms.Label
    Friend WithEvents LbBonus165 As System.Windows.Forms.Label
    Friend WithEvents LbBonus140 As System.Windows.Forms.Label
    Friend WithEvents LbBonus164 As System.Windows.Forms.Label
    Friend WithEvents LbBonus139 As System.Windows.Forms.Label
    Friend WithEvents LbBonus163 As System.Windows.Forms.Label
    Friend WithEvents LbBonus138 As System.Windows.Forms.Label
    Friend WithEvents LbBonus162 As System.Windows.Forms.Label
    Friend WithEvents LbBonus137 As System.Windows.Forms.Label
    Friend WithEvents LbBonus161 As System.Windows.Forms.Label
    Friend WithEvents LbBonus136 As System.Windows.Forms.Label
    Friend WithEvents LbBonus160 As System.Windows.Forms.Label
    Friend WithEvents LbBonus135 As System.Windows.Forms.Label
    Friend WithEvents LbBonus159 As System.Windows.Forms.Label
    Friend WithEvents LbBonus134 As System.Windows.Forms.Label
    Friend WithEvents LbBonus158 As System.Windows.Forms.Label
    Friend WithEvents LbBonus133 As System.Windows.Forms.Label
    Friend WithEvents LbBonus157 As System.Windows.Forms.Label
    Friend WithEvents LbBonus132 As System.Windows.Forms.Label
    Friend WithEvents LbBonus156 As System.Windows.Forms.Label
    Friend WithEvents LbBonus131 As System.Windows.Forms.Label
    Friend WithEvents TbResult175 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus130 As System.Windows.Forms.Label
    Friend WithEvents LbBonus129 As System.Windows.Forms.Label
    Friend WithEvents TbResult170 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus128 As System.Windows.Forms.Label
    Friend WithEvents LbBonus127 As System.Windows.Forms.Label
    Friend WithEvents TbResult165 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus126 As System.Windows.Forms.Label
    Friend WithEvents LbBonus125 As System.Windows.Forms.Label
    Friend WithEvents TbResult160 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus124 As System.Windows.Forms.Label
    Friend WithEvents LbBonus123 As System.Windows.Forms.Label
    Friend WithEvents TbResult174 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus122 As System.Windows.Forms.Label
    Friend WithEvents LbBonus121 As System.Windows.Forms.Label
    Friend WithEvents TbResult169 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult150 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult164 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult145 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult159 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult140 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult173 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult135 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult168 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult130 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult163 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult125 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult158 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult149 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult172 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult144 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult167 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult139 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult162 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult134 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult157 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult129 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult171 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult124 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult166 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult148 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult161 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult143 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult156 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult138 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult133 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult128 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult123 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult147 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult142 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult137 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult132 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult127 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult122 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult146 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult141 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult136 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult131 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult126 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult121 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus120 As System.Windows.Forms.Label
    Friend WithEvents LbBonus119 As System.Windows.Forms.Label
    Friend WithEvents LbBonus118 As System.Windows.Forms.Label
    Friend WithEvents LbBonus117 As System.Windows.Forms.Label
    Friend WithEvents LbBonus116 As System.Windows.Forms.Label
    Friend WithEvents LbBonus115 As System.Windows.Forms.Label
    Friend WithEvents LbBonus114 As System.Windows.Forms.Label
    Friend WithEvents LbBonus113 As System.Windows.Forms.Label
    Friend WithEvents LbBonus112 As System.Windows.Forms.Label
    Friend WithEvents LbBonus111 As System.Windows.Forms.Label
    Friend WithEvents LbBonus110 As System.Windows.Forms.Label
    Friend WithEvents LbBonus109 As System.Windows.Forms.Label
    Friend WithEvents LbBonus108 As System.Windows.Forms.Label
    Friend WithEvents LbBonus107 As System.Windows.Forms.Label
    Friend WithEvents LbBonus106 As System.Windows.Forms.Label
    Friend WithEvents LbBonus105 As System.Windows.Forms.Label
    Friend WithEvents LbBonus104 As System.Windows.Forms.Label
    Friend WithEvents LbBonus103 As System.Windows.Forms.Label
    Friend WithEvents LbBonus102 As System.Windows.Forms.Label
    Friend WithEvents LbBonus101 As System.Windows.Forms.Label
    Friend WithEvents LbBonus100 As System.Windows.Forms.Label
    Friend WithEvents LbBonus99 As System.Windows.Forms.Label
    Friend WithEvents LbBonus98 As System.Windows.Forms.Label
    Friend WithEvents LbBonus97 As System.Windows.Forms.Label
    Friend WithEvents LbBonus96 As System.Windows.Forms.Label
    Friend WithEvents LbBonus95 As System.Windows.Forms.Label
    Friend WithEvents LbBonus94 As System.Windows.Forms.Label
    Friend WithEvents LbBonus93 As System.Windows.Forms.Label
    Friend WithEvents LbBonus92 As System.Windows.Forms.Label
    Friend WithEvents LbBonus91 As System.Windows.Forms.Label
    Friend WithEvents TbResult120 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult115 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult110 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult105 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult100 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult95 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult119 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult114 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult109 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult104 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult99 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult94 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult118 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult113 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult108 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult103 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult98 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult93 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult117 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult112 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult107 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult102 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult97 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult92 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult116 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult111 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult106 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult101 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult96 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult91 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus90 As System.Windows.Forms.Label
    Friend WithEvents LbBonus89 As System.Windows.Forms.Label
    Friend WithEvents LbBonus88 As System.Windows.Forms.Label
    Friend WithEvents LbBonus87 As System.Windows.Forms.Label
    Friend WithEvents LbBonus86 As System.Windows.Forms.Label
    Friend WithEvents LbBonus85 As System.Windows.Forms.Label
    Friend WithEvents LbBonus84 As System.Windows.Forms.Label
    Friend WithEvents LbBonus83 As System.Windows.Forms.Label
    Friend WithEvents LbBonus82 As System.Windows.Forms.Label
    Friend WithEvents LbBonus81 As System.Windows.Forms.Label
    Friend WithEvents LbBonus80 As System.Windows.Forms.Label
    Friend WithEvents LbBonus79 As System.Windows.Forms.Label
    Friend WithEvents LbBonus78 As System.Windows.Forms.Label
    Friend WithEvents LbBonus77 As System.Windows.Forms.Label
    Friend WithEvents LbBonus76 As System.Windows.Forms.Label
    Friend WithEvents LbBonus75 As System.Windows.Forms.Label
    Friend WithEvents LbBonus74 As System.Windows.Forms.Label
    Friend WithEvents LbBonus73 As System.Windows.Forms.Label
    Friend WithEvents LbBonus72 As System.Windows.Forms.Label
    Friend WithEvents LbBonus71 As System.Windows.Forms.Label
    Friend WithEvents LbBonus70 As System.Windows.Forms.Label
    Friend WithEvents LbBonus69 As System.Windows.Forms.Label
    Friend WithEvents LbBonus68 As System.Windows.Forms.Label
    Friend WithEvents LbBonus67 As System.Windows.Forms.Label
    Friend WithEvents LbBonus66 As System.Windows.Forms.Label
    Friend WithEvents LbBonus65 As System.Windows.Forms.Label
    Friend WithEvents LbBonus64 As System.Windows.Forms.Label
    Friend WithEvents LbBonus63 As System.Windows.Forms.Label
    Friend WithEvents LbBonus62 As System.Windows.Forms.Label
    Friend WithEvents LbBonus61 As System.Windows.Forms.Label
    Friend WithEvents TbResult90 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult85 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult80 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult70 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult65 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult89 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult84 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult79 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult74 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult69 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult64 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult88 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult83 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult78 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult73 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult68 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult63 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult87 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult82 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult77 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult72 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult67 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult62 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult86 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult81 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult76 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult71 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult66 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult61 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus60 As System.Windows.Forms.Label
    Friend WithEvents LbBonus59 As System.Windows.Forms.Label
    Friend WithEvents LbBonus58 As System.Windows.Forms.Label
    Friend WithEvents LbBonus57 As System.Windows.Forms.Label
    Friend WithEvents LbBonus56 As System.Windows.Forms.Label
    Friend WithEvents LbBonus55 As System.Windows.Forms.Label
    Friend WithEvents LbBonus54 As System.Windows.Forms.Label
    Friend WithEvents LbBonus53 As System.Windows.Forms.Label
    Friend WithEvents LbBonus52 As System.Windows.Forms.Label
    Friend WithEvents LbBonus51 As System.Windows.Forms.Label
    Friend WithEvents LbBonus50 As System.Windows.Forms.Label
    Friend WithEvents LbBonus49 As System.Windows.Forms.Label
    Friend WithEvents LbBonus48 As System.Windows.Forms.Label
    Friend WithEvents LbBonus47 As System.Windows.Forms.Label
    Friend WithEvents LbBonus46 As System.Windows.Forms.Label
    Friend WithEvents LbBonus45 As System.Windows.Forms.Label
    Friend WithEvents LbBonus44 As System.Windows.Forms.Label
    Friend WithEvents LbBonus43 As System.Windows.Forms.Label
    Friend WithEvents LbBonus42 As System.Windows.Forms.Label
    Friend WithEvents LbBonus41 As System.Windows.Forms.Label
    Friend WithEvents LbBonus40 As System.Windows.Forms.Label
    Friend WithEvents LbBonus39 As System.Windows.Forms.Label
    Friend WithEvents LbBonus38 As System.Windows.Forms.Label
    Friend WithEvents LbBonus37 As System.Windows.Forms.Label
    Friend WithEvents LbBonus36 As System.Windows.Forms.Label
    Friend WithEvents LbBonus35 As System.Windows.Forms.Label
    Friend WithEvents LbBonus34 As System.Windows.Forms.Label
    Friend WithEvents LbBonus33 As System.Windows.Forms.Label
    Friend WithEvents LbBonus32 As System.Windows.Forms.Label
    Friend WithEvents LbBonus31 As System.Windows.Forms.Label
    Friend WithEvents TbResult60 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult55 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult50 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult45 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult40 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult35 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult59 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult54 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult49 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult44 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult39 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult34 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult58 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult53 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult48 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult43 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult38 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult33 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult57 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult52 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult47 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult42 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult37 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult32 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult56 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult51 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult46 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult41 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult36 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult31 As System.Windows.Forms.TextBox
    Friend WithEvents LbBonus30 As System.Windows.Forms.Label
    Friend WithEvents LbBonus29 As System.Windows.Forms.Label
    Friend WithEvents LbBonus28 As System.Windows.Forms.Label
    Friend WithEvents LbBonus27 As System.Windows.Forms.Label
    Friend WithEvents LbBonus26 As System.Windows.Forms.Label
    Friend WithEvents LbBonus25 As System.Windows.Forms.Label
    Friend WithEvents LbBonus24 As System.Windows.Forms.Label
    Friend WithEvents LbBonus23 As System.Windows.Forms.Label
    Friend WithEvents LbBonus22 As System.Windows.Forms.Label
    Friend WithEvents LbBonus21 As System.Windows.Forms.Label
    Friend WithEvents LbBonus20 As System.Windows.Forms.Label
    Friend WithEvents LbBonus19 As System.Windows.Forms.Label
    Friend WithEvents LbBonus18 As System.Windows.Forms.Label
    Friend WithEvents LbBonus17 As System.Windows.Forms.Label
    Friend WithEvents LbBonus16 As System.Windows.Forms.Label
    Friend WithEvents LbBonus15 As System.Windows.Forms.Label
    Friend WithEvents LbBonus14 As System.Windows.Forms.Label
    Friend WithEvents LbBonus13 As System.Windows.Forms.Label
    Friend WithEvents LbBonus12 As System.Windows.Forms.Label
    Friend WithEvents LbBonus11 As System.Windows.Forms.Label
    Friend WithEvents LbBonus10 As System.Windows.Forms.Label
    Friend WithEvents LbBonus9 As System.Windows.Forms.Label
    Friend WithEvents LbBonus8 As System.Windows.Forms.Label
    Friend WithEvents LbBonus7 As System.Windows.Forms.Label
    Friend WithEvents LbBonus6 As System.Windows.Forms.Label
    Friend WithEvents LbBonus5 As System.Windows.Forms.Label
    Friend WithEvents LbBonus4 As System.Windows.Forms.Label
    Friend WithEvents LbBonus3 As System.Windows.Forms.Label
    Friend WithEvents LbBonus2 As System.Windows.Forms.Label
    Friend WithEvents LbBonus1 As System.Windows.Forms.Label
    Friend WithEvents TbResult30 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult25 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult20 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult15 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult10 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult5 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult29 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult24 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult19 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult14 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult9 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult4 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult28 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult23 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult18 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult13 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult8 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult3 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult27 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult22 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult17 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult12 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult7 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult2 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult26 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult21 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult16 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult11 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult6 As System.Windows.Forms.TextBox
    Friend WithEvents TbResult1 As System.Windows.Forms.TextBox
    Friend WithEvents LbResultTime176 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime151 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime155 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime179 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime154 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime178 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime153 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime177 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime152 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime175 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime170 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime165 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime160 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime174 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime169 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime150 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime164 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime145 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime159 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime140 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime173 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime135 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime168 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime130 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime163 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime125 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime158 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime149 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime172 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime144 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime167 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime139 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime162 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime134 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime157 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime129 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime171 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime124 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime166 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime148 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime161 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime143 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime156 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime138 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime133 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime128 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime123 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime147 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime142 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime137 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime132 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime127 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime122 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime146 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime141 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime136 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime131 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime126 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime121 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime120 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime115 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime110 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime105 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime100 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime95 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime119 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime114 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime109 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime104 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime99 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime94 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime118 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime113 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime108 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime103 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime98 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime93 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime117 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime112 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime107 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime102 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime97 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime92 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime116 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime111 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime106 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime101 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime96 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime91 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime90 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime85 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime80 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime70 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime65 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime89 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime84 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime79 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime74 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime69 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime64 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime88 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime83 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime78 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime73 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime68 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime63 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime87 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime82 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime77 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime72 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime67 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime62 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime86 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime81 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime76 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime71 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime66 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime61 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime60 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime55 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime50 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime45 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime40 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime35 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime59 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime54 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime49 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime44 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime39 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime34 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime58 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime53 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime48 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime43 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime38 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime33 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime57 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime52 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime47 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime42 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime37 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime32 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime56 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime51 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime46 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime41 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime36 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime31 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime30 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime25 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime20 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime15 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime10 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime5 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime29 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime24 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime19 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime14 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime9 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime4 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime28 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime23 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime18 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime13 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime8 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime3 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime27 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime22 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime17 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime12 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime7 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime2 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime26 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime21 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime16 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime11 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime6 As System.Windows.Forms.Label
    Friend WithEvents LbResultTime1 As System.Windows.Forms.Label
    Friend WithEvents TbResult75 As System.Windows.Forms.TextBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnAnyDesk As System.Windows.Forms.Button
    Friend WithEvents BtnReport As System.Windows.Forms.Button
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnBetDetails As System.Windows.Forms.Button
    Friend WithEvents BtnClaim As System.Windows.Forms.Button
    Friend WithEvents LbTSNLabel As System.Windows.Forms.Label
    Friend WithEvents Lb200 As System.Windows.Forms.Label
    Friend WithEvents LbX As System.Windows.Forms.Label
    Friend WithEvents LbEqual As System.Windows.Forms.Label
    Friend WithEvents PnlTSN As System.Windows.Forms.Panel
    Friend WithEvents Lbresulttm As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnUpdateResult As System.Windows.Forms.Button
    Friend WithEvents BtnResult As System.Windows.Forms.Button
End Class
