Partial Public Class BlocksAndTiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the click handlers declared elsewhere attach through Handles
    ''' clauses, so renaming or removing one of these fields breaks those clauses.
    ''' </summary>
    Friend WithEvents Button641 As System.Windows.Forms.Button
    Friend WithEvents Button640 As System.Windows.Forms.Button
    Friend WithEvents Button639 As System.Windows.Forms.Button
    Friend WithEvents Button638 As System.Windows.Forms.Button
    Friend WithEvents Button637 As System.Windows.Forms.Button
    Friend WithEvents Button636 As System.Windows.Forms.Button
    Friend WithEvents Button635 As System.Windows.Forms.Button
    Friend WithEvents Button634 As System.Windows.Forms.Button
    Friend WithEvents Button633 As System.Windows.Forms.Button
    Friend WithEvents misc_metroidB As System.Windows.Forms.GroupBox
    Friend WithEvents Button688 As System.Windows.Forms.Button
    Friend WithEvents Button687 As System.Windows.Forms.Button
    Friend WithEvents Button686 As System.Windows.Forms.Button
    Friend WithEvents Button685 As System.Windows.Forms.Button
    Friend WithEvents Button684 As System.Windows.Forms.Button
    Friend WithEvents Button683 As System.Windows.Forms.Button
    Friend WithEvents Button682 As System.Windows.Forms.Button
    Friend WithEvents Button681 As System.Windows.Forms.Button
    Friend WithEvents Button680 As System.Windows.Forms.Button
    Friend WithEvents Button679 As System.Windows.Forms.Button
    Friend WithEvents Button678 As System.Windows.Forms.Button
    Friend WithEvents Button677 As System.Windows.Forms.Button
    Friend WithEvents Button676 As System.Windows.Forms.Button
    Friend WithEvents Button675 As System.Windows.Forms.Button
    Friend WithEvents Button674 As System.Windows.Forms.Button
    Friend WithEvents Button673 As System.Windows.Forms.Button
    Friend WithEvents Button672 As System.Windows.Forms.Button
    Friend WithEvents Button671 As System.Windows.Forms.Button
    Friend WithEvents Button670 As System.Windows.Forms.Button
    Friend WithEvents Button669 As System.Windows.Forms.Button
    Friend WithEvents Button668 As System.Windows.Forms.Button
    Friend WithEvents Button667 As System.Windows.Forms.Button
    Friend WithEvents Button666 As System.Windows.Forms.Button
    Friend WithEvents misc_players As System.Windows.Forms.GroupBox
    Friend WithEvents Button698 As System.Windows.Forms.Button
    Friend WithEvents Button697 As System.Windows.Forms.Button
    Friend WithEvents Button696 As System.Windows.Forms.Button
    Friend WithEvents Button695 As System.Windows.Forms.Button
    Friend WithEvents Button694 As System.Windows.Forms.Button
    Friend WithEvents Button693 As System.Windows.Forms.Button
    Friend WithEvents Button692 As System.Windows.Forms.Button
    Friend WithEvents Button691 As System.Windows.Forms.Button
    Friend WithEvents Button690 As System.Windows.Forms.Button
    Friend WithEvents Button689 As System.Windows.Forms.Button
    Friend WithEvents Button699 As System.Windows.Forms.Button
    Friend WithEvents Button700 As System.Windows.Forms.Button
    Friend WithEvents Button701 As System.Windows.Forms.Button

    ''' <summary>
    ''' The form does not keep anything drawn through this object, so it is wiped the next time the
    ''' form repaints.
    ''' </summary>
    Dim g As Graphics

    ''' <summary>
    ''' Load runs once, after the window handle exists and before the form is first shown.
    ''' </summary>
    Private Sub BlocksAndTiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CreateGraphics needs the window handle, so it waits for Load rather than running in the
        ' constructor. It is set before the graphics load, so code run from the next call already
        ' finds it assigned.
        g = Me.CreateGraphics
        LoadSMB3GFX()
    End Sub
End Class
