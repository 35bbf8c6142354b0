<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is declared WithEvents, so any method whose Handles clause names
    ''' one of them is bound to whichever control the field holds at the time. Assigning a different
    ''' control to such a field moves those handlers onto it, and setting the field to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' The m1c1 to m2c4 groups repeat one pattern eight times: a procenty box and a v box, each
    ''' with its own labels. They are separate fields rather than an array or collection, so any
    ''' change to how one group is read or filled has to be repeated by name for each of the eight.
    ''' </summary>
    Friend WithEvents m1c1procenty As System.Windows.Forms.TextBox
    Friend WithEvents m1c1v As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents m1c2procenty As System.Windows.Forms.TextBox
    Friend WithEvents m1c2v As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents m1c3procenty As System.Windows.Forms.TextBox
    Friend WithEvents m1c3v As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents m1c4procenty As System.Windows.Forms.TextBox
    Friend WithEvents m1c4v As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents m2c1procenty As System.Windows.Forms.TextBox
    Friend WithEvents m2c1v As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents m2c2procenty As System.Windows.Forms.TextBox
    Friend WithEvents m2c2v As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents m2c3procenty As System.Windows.Forms.TextBox
    Friend WithEvents m2c3v As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents m2c4procenty As System.Windows.Forms.TextBox
    Friend WithEvents m2c4v As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    ''' <summary>
    ''' czasodstart, standarts and mildistans are plain TextBox fields, so whatever they hold is
    ''' text. Any numeric use needs a conversion, and that conversion can fail when the user types
    ''' something that is not a number.
    ''' </summary>
    Friend WithEvents czasodstart As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents standarts As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents mildistans As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Button7 and Button8 are Friend, not Private, so code elsewhere in the same assembly can
    ''' reach them through these fields as well as the form itself.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer5 is a Windows Forms Timer, so its Tick runs on the UI thread between other window
    ''' messages. It can therefore update these controls directly, but a slow Tick handler holds up
    ''' the form's input and the other timers' ticks.
    ''' </summary>
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Label70 As System.Windows.Forms.Label
    ''' <summary>
    ''' kolproz and bezposredniwtr are editable TextBoxes, so their contents can change between one
    ''' read and the next while the form is in use.
    ''' </summary>
    Friend WithEvents kolproz As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents bezposredniwtr As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents o2s1nap1 As System.Windows.Forms.TextBox
    Friend WithEvents o2s1prop1 As System.Windows.Forms.TextBox
    Friend WithEvents tpz As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents appb As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents appc As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents appd As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents appe As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents appf As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolStripButton3 is a ToolStrip item rather than a Control. It is not in the form's Controls
    ''' collection, so code that walks Controls to find, enable or disable buttons does not reach
    ''' it.
    ''' </summary>
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' 1 from the reset that Połącz sends until its reply has asked for the voltage, else 0.
    ''' </summary>
    Dim tryb As Integer
    ''' <summary>
    ''' All the text received from the interface, shown in the console log tab.
    ''' </summary>
    Dim konsola As String
    ''' <summary>
    ''' The received text that Timer1 has not yet parsed.
    ''' </summary>
    Public instrukcja As String

    ''' <summary>
    ''' For each data tab's timer, TimerN_Tick, the index of the next of its PIDs to ask for.
    ''' </summary>
    Private tim2tryb As Integer
    ''' <summary>
    ''' Each of tim3tryb to tim8tryb belongs to one timer only, so each tab's rotation advances on
    ''' its own. As Integer fields they start at 0, so each timer's first tick asks for the PID at
    ''' index 0. Restarting one tab's rotation means setting that tab's own field back to 0, without
    ''' touching the others.
    ''' </summary>
    Private tim3tryb As Integer
    Private tim4tryb As Integer
    Private tim5tryb As Integer
    Private tim6tryb As Integer
    Private tim7tryb As Integer
    Private tim8tryb As Integer

End Class
