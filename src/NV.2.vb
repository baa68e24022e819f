Imports ShaperRater

Partial Public NotInheritable Class NV

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every field here is declared WithEvents, so assigning a different instance to one moves any
    ''' Handles-bound event handlers from the old object to the new one. Each field stays Nothing
    ''' until it is assigned, and touching a member before then raises NullReferenceException.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Friend fields are reachable from any code in the same assembly, not only from this form, so
    ''' renaming one means updating those outside references as well.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ToolTip1 is a component rather than a control, so it does not appear in the form's Controls
    ''' collection; text is attached to each control through its SetToolTip method.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' When nothing is chosen, ComboBox1.SelectedIndex is -1 and SelectedItem is Nothing, so code
    ''' that reads the selection has to allow for both.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Separator1 As LineSeparator
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' ProgressBar1.Value must lie between Minimum and Maximum, which are 0 and 100 by default;
    ''' setting 101 throws ArgumentOutOfRangeException rather than clamping the value.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Separator2 As LineSeparator
    ''' <summary>
    ''' SaveFileDialog1.FileName should be read only after ShowDialog returns DialogResult.OK,
    ''' because Cancel leaves no newly chosen path.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' A handler for the link text should use LinkClicked, which reports the clicked link through
    ''' LinkLabelLinkClickedEventArgs.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents st As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Separator3 As LineSeparator
    ''' <summary>
    ''' allowPopup raises CheckedChanged both on user clicks and when code sets Checked, so handlers
    ''' cannot tell the two apart by the event alone.
    ''' </summary>
    Friend WithEvents allowPopup As System.Windows.Forms.CheckBox
    Friend WithEvents enc As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is a ComponentOne C1ComboBox, not the standard Windows Forms ComboBox used by
    ''' ComboBox1, so the form needs a reference to the C1.Win.C1Input assembly.
    ''' </summary>
    Friend WithEvents urlbox As C1.Win.C1Input.C1ComboBox
    ''' <summary>
    ''' The Name, Percent, PG and VG items are declared in runs of four after each Flavoring item.
    ''' Their numeric suffixes do not match the flavoring number: for Flavoring11 they are 10, 1, 1
    ''' and 1. The suffix therefore cannot be used to pair an item with its flavoring.
    ''' </summary>
    Friend WithEvents Flavoring11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Flavoring12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Flavoring13ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    End Class
