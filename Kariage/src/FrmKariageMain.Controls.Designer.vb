Partial Class FrmKariageMain
    Inherits System.Windows.Forms.Form

    Private WithEvents gpbSekkei01 As System.Windows.Forms.GroupBox
    Private WithEvents txtKinsyaCodeAnzenritsu As DMPowerLine.TextBox_Cust  '許容安全率仮設計　2014追加
    Private WithEvents txtSagyouinWeight As DMPowerLine.TextBox_Cust        '作業員重量仮設計
    Private WithEvents txtKinsyaWeight As DMPowerLine.TextBox_Cust          '金車重量仮設計
    Private WithEvents cmbDoujiKariageJyousuu As DMPowerLine.ComboBox_Cust  '同時掛け荷重項数
    Private WithEvents cmbShijitenKouteisa As DMPowerLine.ComboBox_Cust     '支点工程差
    Private WithEvents rtxtHelp As System.Windows.Forms.RichTextBox
    Private WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents dgvResult As DMSylerexSekou.DataGridView_Cust
    Private WithEvents tsmVerInfo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents gpbResult As System.Windows.Forms.GroupBox
    Private WithEvents tlpClmName As System.Windows.Forms.TableLayoutPanel
    Private WithEvents gpb01 As System.Windows.Forms.GroupBox
    Private WithEvents btnKentou As System.Windows.Forms.Button
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCut As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCopy As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspPaste As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmTool As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspClose As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents gpb02 As System.Windows.Forms.GroupBox
    Private WithEvents btnChangeInput As System.Windows.Forms.Button
    Private WithEvents btnCalc As System.Windows.Forms.Button
    Private WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents gpbSekkei02 As System.Windows.Forms.GroupBox
    Private WithEvents cmbKariageHoukou As DMPowerLine.ComboBox_Cust        '2014追加
    Private WithEvents txtKariageKinsyaTeikou As DMPowerLine.TextBox_Cust
    Private WithEvents txtKariageKinsenT As DMPowerLine.TextBox_Cust
    Private WithEvents txtKariageKansokuKeikanNo As DMPowerLine.TextBox_Cust
    Private WithEvents cmbKariageArm As DMPowerLine.ComboBox_Cust
    Private WithEvents txtKariageStartKeikanNo As DMPowerLine.TextBox_Cust
    Private WithEvents txtKansokuTemp As DMPowerLine.TextBox_Cust
    Private WithEvents txtKansokuKeikanKinsenT As DMPowerLine.TextBox_Cust
    Private WithEvents cmbPowerLine As DMPowerLine.ComboBox_Cust   'リスト機能
    Private WithEvents lblDoujiKariageJyousuu As System.Windows.Forms.Label
    Private WithEvents tspWireMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspPowerLineMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspAllClear As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents lblKariageKinsenT As System.Windows.Forms.Label
End Class
