Namespace AccServerManagerV4
Partial Class Form_LBGAuswertung
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ABF_LBLinesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TAB_Sektor1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TAB_Sektor2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TAB_Sektor3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ABF_KonsiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ABF_LeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ABF_PenaltisDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ABF_PostPenaltisDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_Print As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RButton3_Legende As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RButton2_Legende As System.Windows.Forms.RadioButton
    Friend WithEvents RButton1_Legende As System.Windows.Forms.RadioButton
    Friend WithEvents DSet_LBErgebnis As DSet_LBErgebnis
    Friend WithEvents ABF_BestSektorBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_BestSektorTA As DSet_LBErgebnisTableAdapters.ABF_BestSektorTA
    Friend WithEvents TableAdapterManager As DSet_LBErgebnisTableAdapters.TableAdapterManager
    Friend WithEvents TAB_Sektor1BS As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_Sektor2BS As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_Sektor3BS As System.Windows.Forms.BindingSource
    Friend WithEvents ACCLBoardBS As System.Windows.Forms.BindingSource
    Friend WithEvents ACCLBoardTA As DSet_LBErgebnisTableAdapters.ACCLBoardTA
    Friend WithEvents ABF_LBLinesBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_LBLinesTA As DSet_LBErgebnisTableAdapters.ABF_LBLinesTA
    Friend WithEvents ABF_LBELapsBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_LBELapsTA As DSet_LBErgebnisTableAdapters.ABF_LBELapsTA
    Friend WithEvents Cmb_CRefrech As System.Windows.Forms.Button

    Friend WithEvents LapCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TDriverTotalTimesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ABF_KonsiBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_KonsiTA As DSet_LBErgebnisTableAdapters.ABF_KonsiTA
    Friend WithEvents ABF_LeadBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_LeadTaA As DSet_LBErgebnisTableAdapters.ABF_LeadTaA
    Friend WithEvents ABF_PenaltisBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_PenaltisTA As DSet_LBErgebnisTableAdapters.ABF_PenaltisTA
    Friend WithEvents ABF_PostPenaltisBS As System.Windows.Forms.BindingSource
    Friend WithEvents ABF_PostPenaltisTA As DSet_LBErgebnisTableAdapters.ABF_PostPenaltisTA
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Num_RundeMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_RundeAnf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
End Namespace
