' Adds a single String field, m_sDicTable, to the partial form class frmMakeSubDicByCode.
Imports System.Windows.Forms

Partial Public Class frmMakeSubDicByCode
	Dim m_sDicTable As String

End Class
