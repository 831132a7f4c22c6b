Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn3 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn4 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn5 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn380 As DataGridViewTextBoxColumn
    Friend WithEvents BL_1_EST As TabPage
    Friend WithEvents BLOCO_1BindingSource1 As BindingSource
    Friend WithEvents BLOCO_1BindingSource As BindingSource
    Friend WithEvents Btn_Apagar_1 As Button
    Friend WithEvents Btn_Adc_1 As Button
    Friend WithEvents BLOCO_1DataGridView As DataGridView
    Friend WithEvents BLOCO_1BindingSource2 As BindingSource
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents Label12 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents PictureBox26 As PictureBox
End Class
