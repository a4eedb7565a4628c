' Declares the fields of the Show_data form: a set of printing objects (dialog, document, page
' setup, preview and printer settings), a component container, and the window's controls, most of
' them PictureBox panels alongside buttons, labels, list boxes, text boxes, a group box and one
' tooltip. Fields declared with Dim are private to the class and hold Nothing until something
' assigns them. Control fields are Friend, so code in the same assembly can reach them. WithEvents
' lets handlers bind through Handles clauses, and assigning a new object to such a field moves
' those handlers to the new object.
Imports System.Drawing.Printing
Partial Public Class Show_data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Printing or previewing raises PrintPage once per page and keeps going while the handler sets
    ''' HasMorePages to True. Handles clauses on this field follow whichever PrintDocument is
    ''' currently assigned to it. New creates it with the window, so Button2_Click can hand it to
    ''' the preview.
    ''' </summary>
    Private WithEvents PrtDocument As New PrintDocument

    ''' <summary>
    ''' Disposing an IContainer disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents num As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' One ToolTip can serve many controls, because each control's text is set separately through
    ''' SetToolTip. Adding a panel therefore needs no new ToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Each PictureBox here is a separate field, and names in this set differ by only a letter or
    ''' two. A Handles clause or assignment with a slightly wrong name can therefore reach a
    ''' different panel without any error.
    ''' </summary>
    Friend WithEvents RYiiwwGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYiillGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYiiwwIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYiillIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYoollGYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYiiPPGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYoollGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYiiPPIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYoollIYmm As System.Windows.Forms.PictureBox
    Friend WithEvents RYiiPPGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYoollIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYiillIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYooPPGYmm As System.Windows.Forms.PictureBox
    Friend WithEvents RYiillGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYooPPGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYoowwIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYooPPIYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYoowwIYmm As System.Windows.Forms.PictureBox
    Friend WithEvents RYooPPIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYoowwGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYoowwGYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYoowwGYmm As System.Windows.Forms.PictureBox
    Friend WithEvents RYoowwGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYooPPIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents RYoowwIYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYooPPIYmm As System.Windows.Forms.PictureBox
    Friend WithEvents RYoowwIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYooPPGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYiiPPIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYooPPGYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYiiwwGYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYoollIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYiiwwIYoo As System.Windows.Forms.PictureBox
    Friend WithEvents bYoollIYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYoollGYmm As System.Windows.Forms.PictureBox
    Friend WithEvents bYoollGYoo As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Controls added to a GroupBox's Controls collection move and hide with it, and their Location
    ''' is measured from its corner rather than from the form.
    ''' </summary>
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second set of PictureBox fields follows. As with the first set, a change meant for every
    ''' panel has to be made on each field.
    ''' </summary>
    Friend WithEvents bbiillGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboowwIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiillGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoollIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbiiPPGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRooPPGGmm As System.Windows.Forms.PictureBox
    Friend WithEvents bbiiwwGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboowwGImm As System.Windows.Forms.PictureBox
    Friend WithEvents bboowwIImm As System.Windows.Forms.PictureBox
    Friend WithEvents RRoollIImm As System.Windows.Forms.PictureBox
    Friend WithEvents RRiillGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoowwGImm As System.Windows.Forms.PictureBox
    Friend WithEvents bbiiPPIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRooPPGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbiiwwGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbiillGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboowwGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoollGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiillIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoollGImm As System.Windows.Forms.PictureBox
    Friend WithEvents bboollGGmm As System.Windows.Forms.PictureBox
    Friend WithEvents RRooPPGImm As System.Windows.Forms.PictureBox
    Friend WithEvents RRoowwIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbiillIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboowwGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoollGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiiPPGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbooPPIImm As System.Windows.Forms.PictureBox
    Friend WithEvents bbiiPPGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRooPPGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoowwIImm As System.Windows.Forms.PictureBox
    Friend WithEvents bbooPPGGmm As System.Windows.Forms.PictureBox
    Friend WithEvents bboowwGGmm As System.Windows.Forms.PictureBox
    Friend WithEvents RRoollGGmm As System.Windows.Forms.PictureBox
    Friend WithEvents RRiiPPGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboollIImm As System.Windows.Forms.PictureBox
    Friend WithEvents bbiiwwIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRooPPIImm As System.Windows.Forms.PictureBox
    Friend WithEvents RRoowwGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboollIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbooPPIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiiwwIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiiPPIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbooPPGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboollGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRooPPIIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoowwGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bboollGImm As System.Windows.Forms.PictureBox
    Friend WithEvents bbooPPGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiiwwGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRiiwwGGoo As System.Windows.Forms.PictureBox
    Friend WithEvents bbooPPGImm As System.Windows.Forms.PictureBox
    Friend WithEvents bboollGIoo As System.Windows.Forms.PictureBox
    Friend WithEvents RRoowwGGmm As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These text boxes are Friend and WithEvents like the other controls, so any code in the
    ''' assembly can read or change their Text and handle their events.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

End Class
