Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents 技术支持ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonCajon As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonClient As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFinancial As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonConfig As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelEmployee As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelDatetime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerDatetime As System.Windows.Forms.Timer
    Friend WithEvents 设置背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonES As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCHS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspañolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 法语FrançaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImageListTable As System.Windows.Forms.ImageList
    Friend WithEvents ListViewTable As System.Windows.Forms.ListView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents OrderingMain1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents 街道名称ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联络我们ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialogIMG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 结账ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 销台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents TimerRefresh_table As System.Windows.Forms.Timer

End Class
