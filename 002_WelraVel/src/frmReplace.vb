' Adds one Object-typed field, m_G, to the partial class frmReplace, with module members of
' WelraVel.MdlFunction imported.
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports WelraVel.MdlFunction

Partial Public Class frmReplace
	Dim m_G As Object
End Class
