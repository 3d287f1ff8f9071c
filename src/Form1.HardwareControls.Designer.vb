Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TLP8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RDBcleaning As System.Windows.Forms.RadioButton
    Friend WithEvents RDBSysFail As System.Windows.Forms.RadioButton
    Friend WithEvents TLPl9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LBLrel4function As System.Windows.Forms.Label
    Friend WithEvents LBLcleaningInterval As System.Windows.Forms.Label
    Friend WithEvents LBLcleaningDuration As System.Windows.Forms.Label
    Friend WithEvents LBLdelayTime As System.Windows.Forms.Label
    Friend WithEvents TLPcleaningParameter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NUDcleaningIntervall As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDcleaningDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDcleaningDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents TBXsettings As System.Windows.Forms.TextBox
    Friend WithEvents ChBX_AOtest As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_AOtestValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBLch2Signal As System.Windows.Forms.Label
    Friend WithEvents LBLch1Signal As System.Windows.Forms.Label
    Friend WithEvents CMDeraseEEprom As System.Windows.Forms.Button
    Friend WithEvents CMDhardwareTest As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CMDreturnHardwareSettings As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ChBX_Rel_2_on As System.Windows.Forms.CheckBox
    Friend WithEvents ChBX_Rel_2_off As System.Windows.Forms.CheckBox
    Friend WithEvents ChBX_Rel_1_on As System.Windows.Forms.CheckBox
    Friend WithEvents ChBX_Rel_1_off As System.Windows.Forms.CheckBox
    Friend WithEvents RDB_AOonError20mA As System.Windows.Forms.RadioButton
End Class
