' Adds one menu item field to the partial MadMinute form class.
Option Strict Off
Option Explicit On

Partial Public Class MadMinute
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' WithEvents lets methods handle this item's events through Handles clauses.
	''' </summary>
	Public WithEvents mnuOn As System.Windows.Forms.MenuItem
#End Region
End Class
