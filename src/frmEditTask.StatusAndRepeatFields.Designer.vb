Partial Class frmEditTask
    Inherits System.Windows.Forms.Form

    Friend WithEvents rbCompleted As System.Windows.Forms.RadioButton
    Friend WithEvents rbInactive As System.Windows.Forms.RadioButton
    Friend WithEvents rbActive As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents rbLong As System.Windows.Forms.RadioButton
    Friend WithEvents rbShort As System.Windows.Forms.RadioButton
    Friend WithEvents tbMid As System.Windows.Forms.RadioButton
    Friend WithEvents rbUrgencyUnassigned As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndependentDue As System.Windows.Forms.RadioButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents nudDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cbxCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TblCategoriesTasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCategoriesTasksTableAdapter As TaskDBDataSetTableAdapters.tblCategoriesTasksTableAdapter
    Friend WithEvents TblRepeatTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblRepeatTypesTableAdapter As TaskDBDataSetTableAdapters.tblRepeatTypesTableAdapter
    Friend WithEvents TblImportanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblImportanceTableAdapter As TaskDBDataSetTableAdapters.tblImportanceTableAdapter
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents gbxWeekdays As System.Windows.Forms.GroupBox
    Friend WithEvents lnkAll As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWeekends As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkNone As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWeekdays As System.Windows.Forms.LinkLabel
    Friend WithEvents chkRepeatFr As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatSa As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatSu As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatTu As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatWe As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatTh As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeatMo As System.Windows.Forms.CheckBox
    Friend WithEvents nudInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxFrequency As System.Windows.Forms.ComboBox
End Class
