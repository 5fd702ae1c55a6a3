' Declares public arrays that any code in the program can share.
Option Strict Off
Option Explicit On

Partial Module Mod_Alarm
	Public InitValue(6) As String
	''' <summary>
	''' VB bounds are inclusive, so this holds 5 by 51 strings.
	''' </summary>
	Public ActionStr(4, 50) As String
	Public ActionType() As String
	Public GetActionName() As String
	Public BitData() As UShort
End Module
