<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTouchMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents res_dataDataSet As RestauranteSQL.res_dataDataSet
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderingMain1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 结账ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 销台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日报表ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 登录系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 商品列表ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageListTable As System.Windows.Forms.ImageList
    Friend WithEvents OrderingMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimerDatetime As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 库存ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProductToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 商品列表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 类别列表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 库存报警采购计划ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 客户ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 客户列表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 街道名称ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 添加特殊台号ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents 客户欠款管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 查询ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 日报表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 月报表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 销售排行榜ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 费用及收入ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 记录ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents LoginToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 身份管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 网络数据库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 数据管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 锁定系统ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 访问主页ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 技术支持ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 联络我们ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents 注册ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents 主界面ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 快捷菜单ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 挂单列表ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents 背景ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 设置背景ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents 在线更新ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 经销商ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents LanguageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EspañolToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 法语FrançaisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 退出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel4 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelEmployee As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelDatetime As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelBloqNum As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButtonCajon As ToolStripButton
    Friend WithEvents ToolStripButtonProduct As ToolStripButton
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ToolStripButtonClient As ToolStripButton
    Friend WithEvents ToolStripButtonReport As ToolStripButton
    Friend WithEvents ToolStripButtonFinancial As ToolStripButton
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ToolStripButtonConfig As ToolStripButton
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripButtonES As ToolStripButton
    Friend WithEvents ToolStripButtonCHS As ToolStripButton
    Friend WithEvents ToolStripButtonExit As ToolStripButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelName As Label
    Friend WithEvents ListViewTable As ListView
    Friend WithEvents OrderingMainDataGridView As DataGridView
    Friend WithEvents CustomerID As DataGridViewTextBoxColumn
    Friend WithEvents Body As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents Phone_Ordering As DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtBoxInput As TextBox
    Friend WithEvents ButtonDel As Button
    Friend WithEvents ButtonFind As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ButtonPad_Num0 As Button
    Friend WithEvents ButtonPad_Esc As Button
    Friend WithEvents ButtonPad_Num7 As Button
    Friend WithEvents ButtonPad_BS As Button
    Friend WithEvents ButtonPad_Num8 As Button
    Friend WithEvents ButtonPad_Num9 As Button
    Friend WithEvents ButtonPad_Enter As Button
    Friend WithEvents ButtonPad_Num4 As Button
    Friend WithEvents ButtonPad_Num3 As Button
    Friend WithEvents ButtonPad_Num5 As Button
    Friend WithEvents ButtonPad_Num2 As Button
    Friend WithEvents ButtonPad_Num6 As Button
    Friend WithEvents ButtonPad_Num1 As Button
    Friend WithEvents ButtonPad_B As Button
    Friend WithEvents ButtonPad_C As Button
    Friend WithEvents ButtonPad_A As Button
    Friend WithEvents ButtonPad_D As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents ButtonConfig As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents VIP卡管理ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CustomerID2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents 外卖结账ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents ToolStripButtonLogin As ToolStripButton
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ShowTouchMenuToolStripMenuItem As ToolStripMenuItem

    Public INVOICE_PERCENT As String
    Public gstrAppCulture As String
    Public SysRight As Boolean
    Public Login As Boolean
    Public DelDB As Boolean
    Public Employe As String
    Private Title As String
    Public new_customer As Boolean
    Private NoOpentable As Boolean
    Private AppPath As String
End Class
