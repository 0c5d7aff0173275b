Option Strict Off
Option Explicit On
''' <summary>
''' Adds no members to Form here.
''' </summary>
Friend Class frmCRViewer
	Inherits System.Windows.Forms.Form
End Class
