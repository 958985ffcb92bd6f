Partial Class FrmSylerexMain
    Inherits System.Windows.Forms.Form

    Private WithEvents rtxtHelp As System.Windows.Forms.RichTextBox
    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCalc As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspClose As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCut As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCopy As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspPaste As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmTool As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmVerInfo As System.Windows.Forms.ToolStripMenuItem

    Private WithEvents gpbKentouName As System.Windows.Forms.GroupBox
    Private WithEvents txtKentouKouteiName As DMPowerLine.TextBox_Cust
    Private WithEvents gpbSekkei01 As System.Windows.Forms.GroupBox
    Private WithEvents dgvSekkei01 As DMSylerexSekou.DataGridView_Cust
    Private WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents gpbSekkei03 As System.Windows.Forms.GroupBox
    Private WithEvents cmbShijitenKouteisa As DMPowerLine.ComboBox_Cust
    Private WithEvents txtCounterWeightPlus As DMPowerLine.TextBox_Cust
    Private WithEvents txtKinsyaWeight As DMPowerLine.TextBox_Cust
    Private WithEvents txtSagyouinWeight As DMPowerLine.TextBox_Cust
    Private WithEvents txtKinsyaTeikouPL As DMPowerLine.TextBox_Cust
    Private WithEvents txtKinsyaTeikouWR As DMPowerLine.TextBox_Cust
    Private WithEvents cmbKinsyaSyubetsu As DMPowerLine.ComboBox_Cust
    Private WithEvents txtKinsyaCodeAnzenritsu As DMPowerLine.TextBox_Cust
    Private WithEvents txtSylerexWireAnzenRitsu As DMPowerLine.TextBox_Cust
    Private WithEvents gpbSekkei02 As System.Windows.Forms.GroupBox
    Private WithEvents cmbSylerexHouhou As DMPowerLine.ComboBox_Cust
    Private WithEvents gpb01 As System.Windows.Forms.GroupBox
    Private WithEvents btnZu02Open As System.Windows.Forms.Button
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents btnZu01Open As System.Windows.Forms.Button
    Private WithEvents btnCalc As System.Windows.Forms.Button
    Private WithEvents btnTest As System.Windows.Forms.Button
    Private WithEvents cmbDoujiSylerexJyousuu As DMPowerLine.ComboBox_Cust
    Private WithEvents txtLineName As DMPowerLine.TextBox_Cust
    Private WithEvents gpbLineName As System.Windows.Forms.GroupBox
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents lblDoujiSylerexJyousuu As System.Windows.Forms.Label
    Private WithEvents tspPowerLineMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspWireMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspAllClear As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
