' Holds Form1's control fields and a helper that shuffles a string array in place: c_Rnd_St tags
' each element with a random numeric key, sorts the tagged copies, then strips the keys back into
' the caller's array.
Option Explicit On 
Option Strict Off

Imports Microsoft.VisualBasic
Imports System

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

    ' Ch_0 starts with one empty slot: CheckBox1_CheckedChanged fills the lists while UBound(Ch_0)
    ' is 0.
    Friend Ch_0() As String = {""}
    Friend LBc_03() As String
    Dim Nendo, Nendo_Size As Long

    ' Seconds since midnight.
    Private Function c_sec() As Long
        c_sec = CLng(DateAndTime.Timer)
    End Function

    ''' <summary>
    ''' St is reordered in place; the new order is whatever order the random keys sort into.
    ''' </summary>
    Private Sub c_Rnd_St(ByRef St() As String)
        Dim i, j As Long
        Dim xWord(UBound(St)) As String

        i = c_sec() Mod 10000
        i = Int(Rnd(i) * 1000)
        For i = 0 To UBound(St)
            ' Keys run from 10000 to 20000, so Str always gives the same width, and a string sort
            ' matches numeric order; equal keys fall back to comparing the element text.
            xWord(i) = Str(10000 + CInt(Rnd() * 10000)) & ";" & St(i)
        Next i

        Array.Sort(xWord)

        For i = 0 To UBound(St)
            ' The key never contains ";", so the first one is the separator, and elements holding
            ' ";" come back whole: " 13572;a;b" gives j=7 and "a;b".
            j = InStr(xWord(i), ";")
            St(i) = Mid(xWord(i), j + 1)
        Next i

    End Sub

End Class
