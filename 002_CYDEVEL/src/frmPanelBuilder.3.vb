' Declares fifteen Label controls as public WithEvents fields of the panel-builder form; the
' compiler merges this partial declaration with the class's other parts into one Form type.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, any method of the class can handle their events with a
    ''' Handles clause, and assigning a new Label to a field moves those handlers to it.
    ''' </summary>
    Public WithEvents Label210 As System.Windows.Forms.Label
    Public WithEvents Label211 As System.Windows.Forms.Label
    Public WithEvents Label212 As System.Windows.Forms.Label
    Public WithEvents Label213 As System.Windows.Forms.Label
    Public WithEvents Label214 As System.Windows.Forms.Label
    Public WithEvents Label215 As System.Windows.Forms.Label
    Public WithEvents Label217 As System.Windows.Forms.Label
    Public WithEvents Label220 As System.Windows.Forms.Label
    Public WithEvents Label221 As System.Windows.Forms.Label
    Public WithEvents Label222 As System.Windows.Forms.Label
    Public WithEvents Label223 As System.Windows.Forms.Label
    Public WithEvents Label224 As System.Windows.Forms.Label
    Public WithEvents Label225 As System.Windows.Forms.Label
    Public WithEvents Label226 As System.Windows.Forms.Label
    Public WithEvents Label227 As System.Windows.Forms.Label
End Class
