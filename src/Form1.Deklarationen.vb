' Declares, as Friend WithEvents fields of Form1, the file dialogs, tab control and pages, labels,
' combo boxes, buttons, text boxes, list boxes and numeric up-downs the form uses. Nothing here
' creates or places a control, so each field holds Nothing until an instance is assigned to it.
Partial Public Class Form1
    Inherits Form

#Region "Deklarationen"
    ''' <summary>
    ''' Because these are WithEvents fields, any method declared with a Handles clause on one of
    ''' them follows the field: assigning a different instance detaches the handler from the old
    ''' object and attaches it to the new one.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Declaring a TabPage field does not add the page to TabControl1; the page appears only once
    ''' it is placed in that control's TabPages collection.
    ''' </summary>
    Friend WithEvents Leistung As System.Windows.Forms.TabPage
    Friend WithEvents Frequenz As System.Windows.Forms.TabPage
    Friend WithEvents Spannung As System.Windows.Forms.TabPage
    Friend WithEvents Strom As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Allgemein As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The selected item of a ComboBox is read as Object through SelectedItem or as an index
    ''' through SelectedIndex, which is -1 when nothing is chosen.
    ''' </summary>
    Friend WithEvents ComboBox_Netzart_Auswahl As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonKonfig_Senden As System.Windows.Forms.Button
    Friend WithEvents ButtonKonfig_Lesen As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ComboBox_Eingangsstrom As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The six voltage boxes form pairs named AnVolt and EndVolt for A1, A2 and A3; their Text is a
    ''' String, so numeric use needs parsing and must handle empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TextBox_AnVoltA1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept within Minimum and Maximum, so a value set outside
    ''' that range raises an exception instead of being stored.
    ''' </summary>
    Friend WithEvents NumericUpDown_Primärstrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListBox's SelectedIndex is -1 when nothing is selected, so code reading these lists needs
    ''' to check for that before indexing Items.
    ''' </summary>
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like NumericUpDown_Primärstrom, this control's Value is a Decimal bounded by Minimum and
    ''' Maximum.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
#End Region

End Class
