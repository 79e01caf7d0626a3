Imports System.Collections
Imports System.Resources
Imports System.ComponentModel
Imports Microsoft.VisualBasic

Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Settings form for the launcher. Controls are declared WithEvents, so any method with a
    ''' Handles clause for a control follows the instance held in its field. Assigning a new control
    ''' here moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or change these controls. Renaming or
    ''' removing one can therefore break callers outside this class. Like every Windows Forms
    ''' control, they must be touched only from the thread that created the form. Other threads have
    ''' to go through Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents RB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' RadioButtons with AutoCheck on uncheck each other only when they share a parent container.
    ''' So the GroupBox or panel each one sits in, not its name, decides which buttons exclude each
    ''' other. RB4, declared further down, joins a set with these only if it has the same parent.
    ''' </summary>
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A GroupBox owns the controls placed in it. Moving a control to another GroupBox changes
    ''' where it is drawn, and for a radio button it also changes which set of buttons it excludes.
    ''' </summary>
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while nothing is chosen. Code
    ''' that reads a choice has to handle that case before using the index or converting the item.
    ''' </summary>
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checked is True for both the Checked and the Indeterminate state when ThreeState is on. Code
    ''' that must tell those apart has to read CheckState instead.
    ''' </summary>
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Wbox and Hbox, declared further down, are TextBoxes, so what they hold is typed text.
    ''' Integer.Parse and CInt throw on text such as "12a". Integer.TryParse returns False and
    ''' leaves its output at 0 instead.
    ''' </summary>
    Friend WithEvents Wbox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox's Text keeps exactly what was typed, including leading and trailing spaces. Any
    ''' comparison or path built from it includes those characters unless the code trims them.
    ''' </summary>
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' An Image created with Image.FromFile keeps its file locked until the Image is disposed.
    ''' Assigning another Image to a PictureBox does not dispose the one it replaces, so the old
    ''' file stays locked until then.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Hbox As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents RB4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' The mixed declaration order of TabPage0 to TabPage6 has no effect on what the user sees. The
    ''' order of pages in TabControl1 comes from their order in its TabPages collection.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' A StatusBar shows its own Text only while ShowPanels is False. With panels shown, any
    ''' message has to go into a StatusBarPanel instead.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting TrackBar.Value outside Minimum to Maximum throws ArgumentOutOfRangeException. A
    ''' number from elsewhere must be clamped first. For example, with a range of 0 to 10, a value
    ''' of 12 throws, while Math.Min(12, 10) gives 10, which is accepted.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked. LinkVisited is not set on its
    ''' own, so the visited colour appears only when code sets that flag.
    ''' </summary>
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Setting SelectedIndex or SelectedTab from code raises SelectedIndexChanged just as a user
    ''' click does. A handler on it therefore also runs when the page is switched by code.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user accepts. After Cancel, Color still
    ''' holds the previous value. Color's R, G and B are Bytes, so they already fit 0 to 255.
    ''' Storing them in string fields such as FontR turns them into text that must be converted
    ''' back.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' SelectedPath is only meaningful after ShowDialog returns DialogResult.OK. A drive root comes
    ''' back with a trailing separator, as in C:\, and other folders without one. Path.Combine adds
    ''' a separator only when needed, so it joins a file name correctly in both cases.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' After OK, FileName holds a full path. With Multiselect on, FileNames holds every chosen file
    ''' and FileName only the first. CheckFileExists is True by default, so the dialog itself
    ''' refuses a typed name that does not exist.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' SelectedNode is Nothing until a node is selected, so code reading it has to test for that
    ''' first. A node's Tag can carry any object code attaches, and the tree keeps nodes in
    ''' insertion order unless Sorted is set.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each node added to a TreeView repaints it. Wrapping a batch of additions between BeginUpdate
    ''' and EndUpdate draws the tree once, and EndUpdate has to follow every BeginUpdate or the tree
    ''' stops repainting.
    ''' </summary>
    Friend WithEvents TreeView2 As System.Windows.Forms.TreeView
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    ''' <summary>
    ''' With DropDownStyle set to DropDown, the user can type text that matches no item, so Text and
    ''' SelectedItem can disagree. DropDownList allows only listed items.
    ''' </summary>
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents TreeView3 As System.Windows.Forms.TreeView
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls inside Panel1 move, hide and enable with it. Setting the panel's Enabled to False
    ''' disables every child, whatever each child's own Enabled says.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Value must stay between Minimum and Maximum, which default to 0 and 100, or the setter
    ''' throws ArgumentOutOfRangeException. For example, 3 of 4 steps done gives 3 * 100 \ 4 = 75.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen. Removing an item by index shifts every later
    ''' item down by one, so removing several items by index has to work from the highest index
    ''' down.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning SelectedIndex in code raises SelectedIndexChanged the same as a user choice. A
    ''' handler that applies the value also runs while code is still filling in the form's controls.
    ''' </summary>
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items in a ComboBox are objects. SelectedItem returns the object itself, and the text shown
    ''' for it comes from its ToString.
    ''' </summary>
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Components added to this container are disposed when the container is disposed. Dialogs and
    ''' other non-visual parts rely on it for cleanup, since they do not sit in the form's Controls
    ''' collection.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ' Variables fo holding global info
    Private ResW As String
    ''' <summary>
    ''' ResH and ResW hold the display size as text, not numbers. Any arithmetic or comparison with
    ''' them needs an explicit conversion, and text that is not numeric makes that conversion throw.
    ''' </summary>
    Private ResH As String

    ''' <summary>
    ''' This and the other String fields start as Nothing. Calling a member such as Length or
    ''' EndsWith on one before it is assigned throws NullReferenceException, while VB's &amp;
    ''' operator treats Nothing as no text and does not throw.
    ''' </summary>
    Private MamePath As String
    Private MameExe As String
    ''' <summary>
    ''' StartMeUp and StartUp, declared further down, are separate String fields with similar names.
    ''' Assigning one leaves the other unchanged.
    ''' </summary>
    Private StartMeUp As String
    Private VidPath As String
    Private SnapPath As String
    Private MarqueePath As String
    Private ACMode As String
    ''' <summary>
    ''' readnum is a String while readcnum, declared further down, is an Integer. The two similar
    ''' names need different conversions before any numeric use.
    ''' </summary>
    Private readnum As String
    ''' <summary>
    ''' Integer fields start at 0 until assigned, so 0 has to be a valid choice wherever one is read
    ''' before any setting is loaded.
    ''' </summary>
    Private MMode As Integer
    Private MP3Path As String
    Private TitlePath As String
    Private FlyerPath As String
    Private CPanelPath As String
    Private CabPath As String
    Private MStyle As Integer
    ''' <summary>
    ''' EventVol is a String while MP3Vol below is an Integer. The two volumes need different
    ''' handling when read, converted or compared.
    ''' </summary>
    Private EventVol As String
    ''' <summary>
    ''' Converting a fractional result into an Integer field with CInt rounds halves to the nearest
    ''' even number. CInt(2.5) gives 2 and CInt(3.5) gives 4, while Fix and Int simply drop the
    ''' fraction.
    ''' </summary>
    Private Zoom As Integer
    ''' <summary>
    ''' CubeSpin and CubeSize are Strings while CubeStyle is an Integer. Each needs its own
    ''' conversion before it can be used as a number.
    ''' </summary>
    Private CubeSpin As String
    Private ChooseFont As String
    ''' <summary>
    ''' Fontsize is text, and a Font constructor needs a Single size greater than zero, throwing
    ''' ArgumentException otherwise. The text has to parse to a positive number first. "12" gives
    ''' 12.0F, while "0" or "abc" cannot be used.
    ''' </summary>
    Private Fontsize As String
    ''' <summary>
    ''' FontB, FontR and FontG are colour channels held as text. Color.FromArgb takes integers from
    ''' 0 to 255, so each value must be converted and kept in that range before a colour is built
    ''' from it.
    ''' </summary>
    Private FontB As String
    Private MP3Vol As Integer
    Private FontR As String
    Private FontG As String
    Private RomPath As String
    Private CurrentFont As String
    Private OS As String
    Private Ac As Integer
    ''' <summary>
    ''' AllowRemFav and AllowAddFav are Strings, not Booleans, so any yes or no test depends on the
    ''' exact text stored. Under VB's default Option Compare Binary, the = operator compares
    ''' case-sensitively, so two strings that differ only in case are unequal.
    ''' </summary>
    Private AllowRemFav As String
    ''' <summary>
    ''' C2in to C12in and C20in are separate fields, not an array. No loop can reach them by index,
    ''' and each one must be read or set by name.
    ''' </summary>
    Private C2in As Integer
    Private C3in As Integer
    Private C4in As Integer
    Private C5in As Integer
    Private C6in As Integer
    Private C7in As Integer
    Private C8in As Integer
    ''' <summary>
    ''' C26in is a String while the other C..in fields are Integers. It cannot be handled the same
    ''' way as its neighbours.
    ''' </summary>
    Private C26in As String
    Private C9in As Integer
    Private C10in As Integer
    Private C11in As Integer
    Private C12in As Integer
    Private C20in As Integer
    Private CubeSize As String
    Private Clones As String
    Private CLP As String
    Private skipme As String
    Private Rotate As String
    Private speed As Integer
    Private ShowGameX As String
    Private tgnum As Integer
    ''' <summary>
    ''' If ScrollStep is used as a divisor, its starting value of 0 makes \ and Mod throw
    ''' DivideByZeroException. The / operator instead returns Infinity.
    ''' </summary>
    Private ScrollStep As Integer
    ''' <summary>
    ''' Starts as Nothing. It must be created before anything is added to it or its Count is read,
    ''' or a NullReferenceException follows.
    ''' </summary>
    Private myAL As ArrayList
    Private CubeStyle As Integer
    Private readcnum As Integer
    Private AllowAddFav As String
    Private SkinFolder As String
    Private PackFolder As String
    Private s1 As String
    Private s2 As String
    Private s3 As String
    Private s4 As String
    Private s5 As String
    Private s6 As String
    Private s7 As String
    Private Ton As String
    Private Time As String
    Private CatPath As String

    ''' <summary>
    ''' CNum, TCNum and Fnum are Integers. VB checks overflow by default, so adding past
    ''' Integer.MaxValue (2147483647) throws OverflowException rather than wrapping.
    ''' </summary>
    Private CNum As Integer
    Private TCNum As Integer
    Private Fnum As Integer
    Private StartUp As String
    Private Other As String
    Private AOT As String
    Private Controller As String
    ''' <summary>
    ''' ShowClock, ShowCBinfo, ShowGameX and AOT are Strings. If one is read as a yes or no value,
    ''' CBool accepts "True" and "False" in any case as well as numeric text such as "0". Other text
    ''' throws InvalidCastException.
    ''' </summary>
    Private ShowClock As String
    Private ShowCBinfo As String
    Private MButtons As String
    Private NEX As Integer
    ' The Setup Wizard's step, 0 (Setup Type) to 3 (the catver.ini / genrev.ini path).
    Private WizardStep As Integer
    ''' <summary>
    ''' ShutDown is a String like its neighbours, so any test on it compares text. It starts as
    ''' Nothing until assigned.
    ''' </summary>
    Private ShutDown As String

    ''' <summary>
    ''' Starts False. It stays False until code in the class sets it, so checks on it see the form
    ''' as not yet loaded until then.
    ''' </summary>
    Private LoadFinish As Boolean
    ''' <summary>
    ''' Starts False, like LoadFinish.
    ''' </summary>
    Private Preset As Boolean
    Private MBC As String
    ''' <summary>
    ''' MR, MG and MB are colour channels held as text, with the same 0 to 255 conversion rule as
    ''' the font colour fields.
    ''' </summary>
    Private MR As String
    Private MG As String
    Private MB As String
    ''' <summary>
    ''' WheelDirection is held as text, so the direction it selects depends on the exact string
    ''' stored. Under the default binary comparison, values differing only in case do not match.
    ''' </summary>
    Private WheelDirection As String

End Class
