<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MianForm
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Declared WithEvents, so any procedure in this class whose Handles clause names this box is
	''' wired to it, and assigning a new TextBox to the field moves those handlers to the new
	''' instance; the same holds for every control field below.
	''' </summary>
	Friend WithEvents StartV_Y As System.Windows.Forms.TextBox
	Friend WithEvents Speed_X As System.Windows.Forms.TextBox
	Friend WithEvents StartV_X As System.Windows.Forms.TextBox
	Friend WithEvents Label_Acc1 As System.Windows.Forms.Label
	Friend WithEvents Label_Speed1 As System.Windows.Forms.Label
	Friend WithEvents Label_AxiNo1 As System.Windows.Forms.Label
	Friend WithEvents Label_StartV1 As System.Windows.Forms.Label
	''' <summary>
	''' A TabControl shows only the pages in its TabPages collection, so TabPage3 appears only once
	''' it has been added there.
	''' </summary>
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	''' <summary>
	''' The IN35 to IN39 boxes report their state through Checked, a plain Boolean that can also be
	''' set from code.
	''' </summary>
	Friend WithEvents IN39 As System.Windows.Forms.CheckBox
	Friend WithEvents IN38 As System.Windows.Forms.CheckBox
	Friend WithEvents IN37 As System.Windows.Forms.CheckBox
	Friend WithEvents IN36 As System.Windows.Forms.CheckBox
	Friend WithEvents IN35 As System.Windows.Forms.CheckBox
	''' <summary>
	''' HARHIGH and HARLOW are mutually exclusive only while they share the same parent container,
	''' because Windows Forms groups radio buttons by container.
	''' </summary>
	Friend WithEvents HARHIGH As System.Windows.Forms.RadioButton
	Friend WithEvents HARLOW As System.Windows.Forms.RadioButton
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Being a CheckBox, DelayStatus raises CheckedChanged whether it is toggled by the user or by
	''' code.
	''' </summary>
	Friend WithEvents DelayStatus As System.Windows.Forms.CheckBox
	Friend WithEvents BtnStartDelay As System.Windows.Forms.Button
	''' <summary>
	''' Holds free text, so any numeric use must parse it, and parsing fails on empty or non-numeric
	''' input.
	''' </summary>
	Friend WithEvents DelayTime As System.Windows.Forms.TextBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents BtnClearLock As System.Windows.Forms.Button
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	''' <summary>
	''' The Speed_ and Pulse_ boxes ending in 2 form one pair for each letter X, Y, Z and A.
	''' </summary>
	Friend WithEvents Speed_A2 As System.Windows.Forms.TextBox
	Friend WithEvents Speed_Z2 As System.Windows.Forms.TextBox
	Friend WithEvents Pulse_A2 As System.Windows.Forms.TextBox
	Friend WithEvents Speed_Y2 As System.Windows.Forms.TextBox
	Friend WithEvents Pulse_Z2 As System.Windows.Forms.TextBox
	Friend WithEvents Pulse_Y2 As System.Windows.Forms.TextBox
	Friend WithEvents Speed_X2 As System.Windows.Forms.TextBox
	Friend WithEvents Pulse_X2 As System.Windows.Forms.TextBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label_SPulse As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	''' <summary>
	''' Text only, so an empty or non-numeric entry here has to be handled wherever it is read.
	''' </summary>
	Friend WithEvents CmdNum As System.Windows.Forms.TextBox
	Friend WithEvents BtnFifoInp As System.Windows.Forms.Button
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox

	'-----------------------------------------------------------------
	' 变量申明
	Public g_CheckManual As Boolean			' 手动确认标志，True 表示需要手动连续运行

	' 单轴变速定位运动轴初速度、加速度、运行速度、减速度定义
	Public m_addMode As Integer				' 驱动器加减速模式
	' 单轴运动 ex_t_pmove

	' 直线插补、圆弧插补运动轴坐标、速度定义
	Public m_relative As Integer			' 相对或绝对模式
	''' <summary>
	''' Like the other Integer fields of this form, it holds 0 until something assigns it.
	''' </summary>
	Public m_counter As Integer				' 圆弧插补时的方向
	''' <summary>
	''' The Boolean fields g_CheckManual and m_bClosed likewise start as False.
	''' </summary>
	Public m_effective As Integer			' 有效状态 HIGH 高有效

	' 连续插补运动轴相对坐标、速度定义

	' 输出端子号及方向

	'// 数据记录选择信息
	Public m_SelectInfo As MianForm.SelectInfo

	' 允许操作轴号数组 

	Private m_bClosed As Boolean
	'-----------------------------------------------------------------
End Class
