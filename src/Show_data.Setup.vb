' Declares a window class whose WithEvents fields hold picture-box tiles, labels, text boxes, a
' group box and buttons, plus print objects that are created once for each window instance. The
' constructor calls InitializeComponent, and Dispose releases the components container only on
' explicit disposal, then always hands off to the base form.
Partial Public Class Show_data
    Inherits System.Windows.Forms.Form

#Region "VARIABLE DEFINE"

    ''' <summary>
    ''' At class level, Dim makes these fields Private. Their New initializers run when the window
    ''' is constructed, before the body of Sub New calls InitializeComponent, so the print objects
    ''' exist before any control is built. The PrintDocument is declared WithEvents, with its
    ''' own New, in Show_data.vb.
    ''' </summary>
    Dim PrtSetupDB As New PrintDialog
    Dim PageSetupDB As New PageSetupDialog
    Dim PrintPreviewDB As New PrintPreviewDialog
    ''' <summary>
    ''' A fresh default printer settings object held for the life of the window.
    ''' </summary>
    Private PrinterSettings As New System.Drawing.Printing.PrinterSettings
    ''' <summary>
    ''' The last row click's head, chest and body codes, ytb word position and row index, written
    ''' by ListBox1_MouseClick in Show_data.RowClick.vb.
    ''' </summary>
    Dim cabeça_child, peito_child, corpo_child As String
    Dim ytb, position As Integer

#End Region

    ''' <summary>
    ''' InitializeComponent comes first so that every control field is assigned before any other
    ''' code on this form can touch it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso stops the check when components is Nothing, so components.Dispose is never
        ' called on a null reference. When disposing is False, the finalizer is running, and the
        ' managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, whatever happened above, so that its window
        ' handle and child controls are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
