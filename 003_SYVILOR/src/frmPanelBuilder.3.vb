Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Math
Imports System.ComponentModel
Imports C1.C1Excel
Imports PBPrint.PBPrint
Imports PBPrint.sSource
Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

End Class
