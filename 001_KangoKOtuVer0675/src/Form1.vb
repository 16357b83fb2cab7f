' Shuffles a string array in place by tagging each element with a random numeric key, sorting the
' tagged strings, then stripping the keys.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Threading.Thread
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

	Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
	Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
	Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
	Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
	Friend WithEvents CM_label_01 As System.Windows.Forms.Label
	Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Friend WithEvents Timer2 As System.Windows.Forms.Timer
	Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
	Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
	Friend WithEvents Button4 As System.Windows.Forms.Button

	''' <summary>
	''' The caller's array keeps its length and is overwritten slot by slot with the shuffled order.
	''' </summary>
	Private Sub c_Rnd_St(ByRef St() As String) ' 文字列をランダムにシャッフル
		Dim s_Num As Long, i_Num As Long, Max_Num As Long
		Max_Num = UBound(St)
		Dim Bf_St(Max_Num) As String
		s_Num = c_sec Mod 10000
		s_Num = Int(Rnd(s_Num) * 1000)
		For i_Num = 0 To UBound(St)
			' Keys run from 10000 to 20000, so Str always gives a space plus five digits, and the
			' text sort follows numeric order. For example, "A" with key 13412 and "B" with key
			' 10877 sort as " 10877;B" then " 13412;A".
			Bf_St(i_Num) = Str(10000 + CInt(Rnd() * 10000)) & ";" & St(i_Num)
		Next
		Array.Sort(Bf_St)
		For i_Num = 0 To UBound(St)
			' The key contains no semicolon, so the first one found is always the added one, and
			' element text that itself contains ";" comes back intact.
			s_Num = InStr(Bf_St(i_Num), ";")
			St(i_Num) = Mid(Bf_St(i_Num), s_Num + 1)
		Next
	End Sub
End Class
