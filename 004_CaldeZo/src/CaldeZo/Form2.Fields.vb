Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2

    ' The designer's fields, constructor and Dispose, which the first commit's Form2.Designer.vb lacks.
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Assign As DataGridView
    Friend WithEvents Cmenu As ContextMenuStrip
    Friend WithEvents SetToDefaultToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_view_single_grid As Button
    Friend WithEvents latvu As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents label184 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Nvhdr As TextBox
    Friend WithEvents numrows As CheckBox
    Friend WithEvents Label1 As TextBox
    Friend WithEvents hdr As TextBox
    Friend WithEvents Lbl2 As Label
    Friend WithEvents Val2 As ComboBox
    Friend WithEvents chartposition As Label
    Friend WithEvents tb_chartposition As TextBox
    Friend WithEvents log_master_dropdown As ComboBox
    Friend WithEvents Label25 As Label
    Friend WithEvents chart_master_p_dropdown As Label
    Friend WithEvents Label16 As TextBox
    Friend WithEvents Button_view_Parameters As Button
    Friend WithEvents btn_down As Button
    Friend WithEvents btn_up As Button
    Friend WithEvents tb_bu_value2 As TextBox
    Friend WithEvents tb_bu_value1 As TextBox
    Friend WithEvents tb_bu_unit1 As TextBox
    Friend WithEvents tb_bu_unit2 As TextBox
    Friend WithEvents cb_format_1 As ComboBox
    Friend WithEvents cb_format_2 As ComboBox
    Friend WithEvents lbl_value4 As Label
    Friend WithEvents tb_value4 As TextBox
    Friend WithEvents tb_value3 As TextBox
    Friend WithEvents lbl_value3 As Label
    Friend WithEvents tb_xmax As TextBox
    Friend WithEvents lbl_graph_value As Label
    Friend WithEvents tb_graph_value As TextBox
    Friend WithEvents lbl_graph_note As Label
    Friend WithEvents tb_xmin As TextBox
    Friend WithEvents lbl_format_3 As Label
    Friend WithEvents cb_format_3 As ComboBox
    Friend WithEvents lbl_format_2 As Label
    Friend WithEvents graph1 As DataVisualization.Charting.Chart
    Friend WithEvents graph_config As GroupBox
    Friend WithEvents cb_graph_points As ComboBox
    Friend WithEvents chart_master_dropdown As Label
    Friend WithEvents chart_master_format As ComboBox
    Friend WithEvents Label158 As Label
    Friend WithEvents btn_load_matrix As Button
    Friend WithEvents label76 As Label
    Friend WithEvents chk_graph_option As CheckBox
    Friend WithEvents cb_graph_select As ComboBox
    Friend WithEvents lbl_graph_select As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents cpu_txt_ As Label
    Friend WithEvents ram_txt_ As Label
    Friend WithEvents txt_cpu_tpd As TextBox
    Friend WithEvents tb_ram As TextBox
    Friend WithEvents Graph2 As DataVisualization.Charting.Chart
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Graph3 As DataVisualization.Charting.Chart
    Friend WithEvents console As Label
    Friend WithEvents Console_NV As TextBox
    Friend WithEvents xauto As Label
    Friend WithEvents xmax As Label
    Friend WithEvents yauto As Label
    Friend WithEvents ymax As TextBox
    Friend WithEvents xmin As Label
    Friend WithEvents ymin As CheckBox
    Friend WithEvents tb_pr_graph As Label
    Friend WithEvents Label131 As ComboBox
    Friend WithEvents FreqBox As Label
    Friend WithEvents VoltBox As ComboBox
    Friend WithEvents Label40 As Label
    Friend WithEvents cb_view_second_plot As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Button11 As ComboBox
    Friend WithEvents process_active As Label
    Friend WithEvents multigraph_dropdown As Label
    Friend WithEvents cb_graph_freeze As Button
    Friend WithEvents Label27 As Button
    Friend WithEvents Group_BU_table As GroupBox
    Friend WithEvents lbl_bu_unit2 As Label
    Friend WithEvents lbl_bu_name2 As Label
    Friend WithEvents lbl_bu_name1 As Label
    Friend WithEvents lbl_bu_unit1 As Label
    Friend WithEvents Nvhdr2 As TextBox
    Friend WithEvents lbl_format_1 As Label
    Friend WithEvents lbl_value_name2 As Label
    Friend WithEvents lbl_value_name1 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents BU_table As TableLayoutPanel
    Friend WithEvents btn_left As Button
    Friend WithEvents btn_right As Button
    Friend WithEvents Parameter As DataGridViewTextBoxColumn
    Friend WithEvents Serial_Number As DataGridViewTextBoxColumn
    Friend WithEvents CH201 As DataGridViewTextBoxColumn
    Friend WithEvents CH202 As DataGridViewTextBoxColumn
    Friend WithEvents CH203 As DataGridViewTextBoxColumn
    Friend WithEvents CH204 As DataGridViewTextBoxColumn
    Friend WithEvents CH205 As DataGridViewTextBoxColumn
    Friend WithEvents CH206 As DataGridViewTextBoxColumn
    Friend WithEvents CH207 As DataGridViewTextBoxColumn
    Friend WithEvents CH208 As DataGridViewTextBoxColumn
    Friend WithEvents CH209 As DataGridViewTextBoxColumn
    Friend WithEvents CH210 As DataGridViewTextBoxColumn
    Friend WithEvents CH211 As DataGridViewTextBoxColumn
    Friend WithEvents CH212 As DataGridViewTextBoxColumn
    Friend WithEvents CH213 As DataGridViewTextBoxColumn
    Friend WithEvents CH214 As DataGridViewTextBoxColumn
    Friend WithEvents CH215 As DataGridViewTextBoxColumn
    Friend WithEvents CH216 As DataGridViewTextBoxColumn
    Friend WithEvents CH217 As DataGridViewTextBoxColumn
    Friend WithEvents CH218 As DataGridViewTextBoxColumn
    Friend WithEvents CH219 As DataGridViewTextBoxColumn
    Friend WithEvents CH220 As DataGridViewTextBoxColumn
    Friend WithEvents CH221 As DataGridViewTextBoxColumn
    Friend WithEvents CH222 As DataGridViewTextBoxColumn

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then _components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
