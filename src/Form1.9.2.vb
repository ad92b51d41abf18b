Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls. Assigning another
    ''' instance to one of these fields moves its handlers to that instance, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents Panel112 As System.Windows.Forms.Panel
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    Friend WithEvents Panel120 As System.Windows.Forms.Panel
    Friend WithEvents Panel122 As System.Windows.Forms.Panel
    Friend WithEvents Panel123 As System.Windows.Forms.Panel
    Friend WithEvents Panel121 As System.Windows.Forms.Panel
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents HFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amp4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These are distinct delegate types, so a showWdata value cannot be stored in a showStrData
    ''' variable even though their signatures match.
    ''' </summary>
    ''' <summary>
    ''' ByRef lets the target method replace the caller's string, not only read it.
    ''' </summary>
End Class
