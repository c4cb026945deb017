Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class VerUP
	Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Command3 shows this dialog; the file chosen in it goes into Text1, and cancelling it leaves
    ''' Text1 as it was.
    ''' </summary>
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes both fields private, and the single As String covers both names, so
    ''' each is a String that starts as Nothing.
    ''' </summary>
    Dim TargetFolder, SourceFolder As String
	
	Const SW_SHOWNORMAL As Short = 1
	
End Class
