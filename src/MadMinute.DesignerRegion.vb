Option Strict On
Option Explicit On 

Imports System.Environment
Imports VB = Microsoft.VisualBasic

Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
