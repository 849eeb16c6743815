' Declares the controls Form1 works with: labels, combo boxes, a picture box and a set of buttons.
' The class is partial, so other parts of Form1 can create, place and handle these controls. Every
' field is Private WithEvents, which lets handlers elsewhere in the class bind to them with
' Handles clauses. Each field is Nothing until code assigns a control to it, so no handler can
' fire before then.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Fields"
    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves every Handles-bound handler from the old
    ''' control to the new one. Replacing a control therefore keeps its event wiring without any
    ''' AddHandler calls.
    ''' </summary>
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents comboBoxPicture As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents labelSelected As System.Windows.Forms.Label
    Private WithEvents comboBoxCurtainFire As System.Windows.Forms.ComboBox
    Private WithEvents comboBoxRest As System.Windows.Forms.ComboBox
    Private WithEvents comboBoxRule As System.Windows.Forms.ComboBox
    Private WithEvents comboBoxDensity As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These eighteen buttons are declared from 18 down to 1. The order of declaration has no
    ''' effect on layout or tab order; those depend only on how the buttons are configured and added
    ''' to the form.
    ''' </summary>
    Private WithEvents buttonField18 As System.Windows.Forms.Button
    Private WithEvents buttonField17 As System.Windows.Forms.Button
    Private WithEvents buttonField16 As System.Windows.Forms.Button
    Private WithEvents buttonField15 As System.Windows.Forms.Button
    Private WithEvents buttonField14 As System.Windows.Forms.Button
    Private WithEvents buttonField13 As System.Windows.Forms.Button
    Private WithEvents buttonField12 As System.Windows.Forms.Button
    Private WithEvents buttonField11 As System.Windows.Forms.Button
    Private WithEvents buttonField10 As System.Windows.Forms.Button
    Private WithEvents buttonField9 As System.Windows.Forms.Button
    Private WithEvents buttonField8 As System.Windows.Forms.Button
    Private WithEvents buttonField7 As System.Windows.Forms.Button
    Private WithEvents buttonField6 As System.Windows.Forms.Button
    Private WithEvents buttonField5 As System.Windows.Forms.Button
    Private WithEvents buttonField4 As System.Windows.Forms.Button
    Private WithEvents buttonField3 As System.Windows.Forms.Button
    Private WithEvents buttonField2 As System.Windows.Forms.Button
    Private WithEvents buttonField1 As System.Windows.Forms.Button
    Private WithEvents buttonReload As System.Windows.Forms.Button
    Private WithEvents buttonPaste As System.Windows.Forms.Button
    Private WithEvents buttonCopy As System.Windows.Forms.Button
    Private WithEvents buttonUndo As System.Windows.Forms.Button
    Private WithEvents buttonSave As System.Windows.Forms.Button
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents comboBoxPrimal As System.Windows.Forms.ComboBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents comboBoxField As System.Windows.Forms.ComboBox
    Private WithEvents pictureBoxMain As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' From here on, the short names Label and ComboBox depend on an imported namespace to resolve.
    ''' The fields above use fully qualified names instead.
    ''' </summary>
    Private WithEvents Label15 As Label
    Private WithEvents LabelArrangedItemName As Label
    Private WithEvents LabelInitialItemName As Label
    Private WithEvents LabelRooey As Label
    Private WithEvents ComboBoxSkull As ComboBox
    Private WithEvents LabelSkull As Label
    Private WithEvents ComboBoxNoBomb As ComboBox
    Private WithEvents Label17 As Label
    Private WithEvents ComboBoxSkullAR As ComboBox
#End Region
End Class
