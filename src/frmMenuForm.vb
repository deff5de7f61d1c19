<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMenuForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's non-control components, which are kept apart from the Controls collection
    ''' so they can be disposed along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control below is a Friend WithEvents field, so any code in the same assembly can reach
    ''' it. A handler declared with a Handles clause on one of these names follows the field:
    ''' assigning a new control detaches the handler from the old one and attaches it to the new
    ''' one, and setting the field to Nothing silences it.
    ''' </summary>
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A TabPage shows its child controls only while it is the selected page of its TabControl, but
    ''' hidden controls keep their Checked and Text values, so settings on pages that are not shown
    ''' can still be read at any time.
    ''' </summary>
    Friend WithEvents tb2of5 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A GroupBox only frames and captions the controls placed in it and holds no value of its own;
    ''' disabling it also disables each control inside it.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order, such as Button38 before Button37, has no effect on layout, tab order or
    ''' which control draws on top. Those follow from each control's own properties and its position
    ''' in its parent's Controls collection.
    ''' </summary>
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' While AutoCheck is on, checking a RadioButton clears every other RadioButton that shares its
    ''' parent container, so only one per container can be checked. Radio buttons in different group
    ''' boxes or tab pages stay independent of each other.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents tbCode128 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents tbCode11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents tbCode93 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents tbMSI As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents tbCodabar As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents tbEAN13 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents tbUPCA As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents tbEAN8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents tbUPCE As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents tbISBN As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents tbCodeID As System.Windows.Forms.TabPage
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button57 As System.Windows.Forms.Button
    ''' <summary>
    ''' Text holds whatever was typed, unchecked, so any code that turns TextBox21 or TextBox22 into
    ''' a number must handle empty or non-numeric text first.
    ''' </summary>
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckBox67 raises CheckedChanged whenever Checked changes, including when code sets it, so a
    ''' handler on it runs for programmatic changes as well as clicks. Assigning Checked its current
    ''' value raises nothing.
    ''' </summary>
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Label cannot take keyboard focus, so it is passed over in tab order even when it sits
    ''' between inputs such as TextBox22 and the next set of controls.
    ''' </summary>
    Friend WithEvents Label47 As System.Windows.Forms.Label

    ''' <summary>
    ''' The tab shown last, whose controls are saved when another tab is chosen.
    ''' </summary>
    Private MyTab As Integer
End Class
