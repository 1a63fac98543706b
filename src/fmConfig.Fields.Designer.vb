Partial Class fmConfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents FieldMappingsTableAdapter1 As WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
    Friend WithEvents ToEmailNameAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToEmailNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToEmailAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromEmailNameAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FromEmailNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromEmailAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SubjectAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FilterBodyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As Label
    Friend WithEvents FilterBodyAttribComboBox As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents NameEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentsAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PhoneAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZipAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StateAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CityAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Address2AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Address1AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EMailAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NameAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UseSenderEmailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentsTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubjectMappedToComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CommentsEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailAttribEOSTextTextBox As System.Windows.Forms.TextBox

    Friend WithEvents UserFieldOutlookMap5AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap4AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap3AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap2AttribComboBox As System.Windows.Forms.ComboBox
End Class
