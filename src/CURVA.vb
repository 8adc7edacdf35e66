' Declares the controls of a Windows Forms window (picture boxes, tab pages, panels, check boxes,
' numeric up-down fields, combo boxes, text boxes, buttons and labels), each as a Friend
' WithEvents field so that methods anywhere in the same assembly can reach them and event handlers
' can bind to them with Handles clauses. Alongside the controls it keeps four public fields of
' window state: a parametros_de_visualizacion_de_rf, a parametros_de_visualizacion_de_r_fase, the
' StringBuilder proyecto and the string ruta_proyecto_guardado. Being Partial, CURVA can merge
' these declarations with other declarations of the same class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CURVA
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field is Nothing until a control is assigned to it; assigning one attaches
    ''' every Handles-clause handler written for that field, and assigning a different control later
    ''' detaches them from the old one and reattaches them to the new one.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown reports its Value as Decimal and clamps it to its Minimum and Maximum, so
    ''' code needing Integer or Double must convert it, for example CInt on a Value of 2.5 gives 2
    ''' under banker's rounding.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' CheckedChanged fires on every change of Checked, including changes made by code, so handlers
    ''' that set other check boxes can trigger each other.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents ComboBox69 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown51 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown52 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Text here is free text, so reading a number from it needs parsing that can fail;
    ''' Double.TryParse returns False for "abc" and leaves the result at 0.
    ''' </summary>
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Click handlers bind through Handles Button28.Click because the field is WithEvents; a click
    ''' while the button is disabled raises no event.
    ''' </summary>
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label133 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen, so code that reads
    ''' the selection must test for that case before using it.
    ''' </summary>
    Friend WithEvents ComboBox102 As System.Windows.Forms.ComboBox

    'definiciones globales
    Public vision_respuesta As parametros_de_visualizacion_de_rf
    ''' <summary>
    ''' Public fields rather than properties, so any code holding a CURVA instance can read or
    ''' replace these values directly and no change notification is raised.
    ''' </summary>
    Public vision_fase As parametros_de_visualizacion_de_r_fase
    ''' <summary>
    ''' Not initialized in its declaration, so it stays Nothing until assigned; calling Append or
    ''' ToString on it before that throws a NullReferenceException.
    ''' </summary>
    Public proyecto As System.Text.StringBuilder
    ''' <summary>
    ''' Also starts as Nothing; String.IsNullOrEmpty treats Nothing and a zero-length string alike,
    ''' which makes it a suitable test before using the path.
    ''' </summary>
    Public ruta_proyecto_guardado As String
    'variables referentes al tablero de curvas
End Class
