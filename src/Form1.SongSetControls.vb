' Declares the window's controls as Friend WithEvents fields: list boxes, combo boxes, panels,
' labels, buttons, menu items and separators, a picture box, a progress bar, a rich text box and a
' timer. The fields hold Nothing until instances are assigned. Because they are WithEvents, any
' class method with a matching Handles clause is attached to whatever instance a field holds, and
' it is moved to the new instance when the field is reassigned.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A ListBox reports SelectedIndex as -1 while nothing is selected, so code that indexes Items
    ''' with it must check for -1 first; an out-of-range index makes Items throw.
    ''' </summary>
    Friend WithEvents List_AvPreset As System.Windows.Forms.ListBox
    Friend WithEvents List_PresetInSong As System.Windows.Forms.ListBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label122 As System.Windows.Forms.Label
    ''' <summary>
    ''' As with the list boxes, a ComboBox's SelectedIndex is -1 until an item is chosen, and this
    ''' holds for every combo box declared here.
    ''' </summary>
    Friend WithEvents BpmSBpm_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TxtSongTitle As System.Windows.Forms.TextBox
    Friend WithEvents SongTitleNumber As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents List_Song As System.Windows.Forms.ListBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents List_AvSong As System.Windows.Forms.ListBox
    Friend WithEvents List_SongInSet As System.Windows.Forms.ListBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents List_Set As System.Windows.Forms.ListBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents PresetCopy_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents PresetCopy_Btn As System.Windows.Forms.Button
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents SongCopy_Btn As System.Windows.Forms.Button
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents SongCopy_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents SetCopy_Btn As System.Windows.Forms.Button
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents SetCopy_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateFirmwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Setting Value outside the range from Minimum to Maximum throws ArgumentOutOfRangeException,
    ''' so progress values must be clamped before they are assigned.
    ''' </summary>
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents UtilFs3_CmbBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, and only while Enabled is True, so its
    ''' handler can update these controls without Invoke.
    ''' </summary>
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents UtilGroupSelect_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MidiOutThru_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents MidiInCh_CmbBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
