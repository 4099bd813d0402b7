' Declares part of a Windows Forms form class that holds one picture box field.
Imports WELDETOR.JSON_Utility.RequestData
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports WELDETOR.clsSecurity

Partial Public Class frmMain_pruebas

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods with a Handles Image1 clause receive this picture box's events.
    ''' </summary>
    Public WithEvents Image1 As PictureBox


End Class
