Partial Public Class BlocksAndTiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the click handlers declared elsewhere attach through Handles
    ''' clauses, so renaming or removing one of these fields breaks those clauses.
    ''' </summary>
    Friend WithEvents Button641 As System.Windows.Forms.Button
    ''' <summary>
    ''' The LoadSMB3GFX loop sets images on buttons 343 to 701, which covers buttons 633 to 641.
    ''' Each gets the file numbered 342 less than the button, so these nine get block-291.gif
    ''' through block-299.gif (641 - 342 = 299).
    ''' </summary>
    Friend WithEvents Button640 As System.Windows.Forms.Button
    Friend WithEvents Button639 As System.Windows.Forms.Button
    Friend WithEvents Button638 As System.Windows.Forms.Button
    Friend WithEvents Button637 As System.Windows.Forms.Button
    Friend WithEvents Button636 As System.Windows.Forms.Button
    Friend WithEvents Button635 As System.Windows.Forms.Button
    Friend WithEvents Button634 As System.Windows.Forms.Button
    Friend WithEvents Button633 As System.Windows.Forms.Button
    ''' <summary>
    ''' LoadSMB3GFX searches nested controls, so a button placed inside a group box like this one is
    ''' still found by its name and still gets its image.
    ''' </summary>
    Friend WithEvents misc_metroidB As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Buttons 666 to 688 load block-324.gif through block-346.gif. For example, 688 - 342 = 346.
    ''' </summary>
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
    ''' <summary>
    ''' Buttons 689 to 701 load block-347.gif through block-359.gif. Button701 matches K = 359, the
    ''' last pass of the loop, so a button numbered above 701 would get no image from this file.
    ''' </summary>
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
    ''' <summary>
    ''' Button700 does not appear in Block_Click's Handles list, so its clicks are not sent to
    ''' Block_Click. LoadSMB3GFX still finds it by name and gives it block-358.gif.
    ''' </summary>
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
        ' The graphics load runs synchronously inside Load, so the form is not shown until every
        ' file has been read. An exception from a missing or unreadable file ends the Load handler
        ' at this call.
        LoadSMB3GFX()
    End Sub

    ''' <summary>
    ''' Loads C:\VSMBX\graphics\block\block-K.gif into each block button, K being the button's
    ''' number less 342. The numbers with no button are passed over.
    ''' </summary>
    Private Sub LoadSMB3GFX()
        ' K counts the 359 file numbers. The button name is always K + 342, so K = 1 looks for
        ' Button343 and block-1.gif, and K = 359 looks for Button701 and block-359.gif.
        For K As Integer = 1 To 359
            ' Passing True searches every nested container, not just the form's direct children.
            ' Find returns an array because several controls could share a name; only the first
            ' match is used below.
            Dim found() As Control = Me.Controls.Find("Button" & (K + 342), True)
            ' Skipping unmatched numbers happens before any file is opened. A block file is
            ' therefore never read for a number with no button, such as 349 through 356, which
            ' Block_Click also does not list.
            If found.Length = 0 Then Continue For
            ' FileMode.Open requires the file to exist, so a missing block file for a button that
            ' does exist throws here. The stream and the decoded image are both disposed at End
            ' Using, once this pass of the loop is done.
            Using data As New IO.FileStream("C:\VSMBX\graphics\block\block-" & K & ".gif", IO.FileMode.Open, IO.FileAccess.Read),
                  img As Image = Image.FromStream(data)
                ' An image decoded from a stream needs that stream to stay open for as long as the
                ' image is used. Copying it into a new Bitmap gives the button an image that no
                ' longer depends on the stream, which is closed at End Using.
                Dim blk As New Bitmap(img)
                ' Only pixels that are exactly black become transparent; near-black pixels stay
                ' opaque. This runs on the copy, so the decoded source image is never changed.
                blk.MakeTransparent(Color.Black)
                ' The cast throws if the first control with this name is not a Button. The same
                ' Bitmap object stays on the button and is later read by Block_Click through the
                ' button's Image property.
                CType(found(0), Button).Image = blk
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Hands the clicked block to the main window as the selected object, with the blank 32x32
    ''' mask that a background object without a mask gets.
    ''' </summary>
    Private Sub Block_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button343.Click, Button344.Click, Button345.Click, Button346.Click, Button347.Click, Button348.Click, Button357.Click, Button358.Click,
        Button359.Click, Button360.Click, Button361.Click, Button362.Click, Button363.Click, Button364.Click, Button365.Click, Button366.Click,
        Button367.Click, Button368.Click, Button369.Click, Button370.Click, Button371.Click, Button372.Click, Button373.Click, Button374.Click,
        Button375.Click, Button376.Click, Button377.Click, Button378.Click, Button379.Click, Button380.Click, Button381.Click, Button382.Click,
        Button383.Click, Button384.Click, Button385.Click, Button386.Click, Button387.Click, Button388.Click, Button389.Click, Button390.Click,
        Button391.Click, Button392.Click, Button393.Click, Button394.Click, Button395.Click, Button396.Click, Button397.Click, Button398.Click,
        Button399.Click, Button400.Click, Button401.Click, Button402.Click, Button403.Click, Button404.Click, Button405.Click, Button406.Click,
        Button407.Click, Button408.Click, Button409.Click, Button410.Click, Button411.Click, Button412.Click, Button413.Click, Button414.Click,
        Button415.Click, Button416.Click, Button417.Click, Button418.Click, Button419.Click, Button420.Click, Button421.Click, Button422.Click,
        Button423.Click, Button424.Click, Button425.Click, Button426.Click, Button427.Click, Button428.Click, Button429.Click, Button430.Click,
        Button431.Click, Button432.Click, Button433.Click, Button434.Click, Button435.Click, Button436.Click, Button437.Click, Button438.Click,
        Button439.Click, Button440.Click, Button441.Click, Button442.Click, Button443.Click, Button444.Click, Button445.Click, Button446.Click,
        Button447.Click, Button448.Click, Button449.Click, Button450.Click, Button451.Click, Button452.Click, Button453.Click, Button454.Click,
        Button455.Click, Button456.Click, Button457.Click, Button458.Click, Button459.Click, Button460.Click, Button461.Click, Button462.Click,
        Button463.Click, Button464.Click, Button465.Click, Button466.Click, Button467.Click, Button468.Click, Button469.Click, Button470.Click,
        Button471.Click, Button472.Click, Button473.Click, Button474.Click, Button475.Click, Button476.Click, Button477.Click, Button478.Click,
        Button479.Click, Button480.Click, Button481.Click, Button482.Click, Button483.Click, Button484.Click, Button485.Click, Button486.Click,
        Button487.Click, Button488.Click, Button489.Click, Button490.Click, Button491.Click, Button492.Click, Button493.Click, Button494.Click,
        Button495.Click, Button496.Click, Button497.Click, Button498.Click, Button499.Click, Button500.Click, Button501.Click, Button502.Click,
        Button503.Click, Button504.Click, Button505.Click, Button506.Click, Button507.Click, Button508.Click, Button509.Click, Button510.Click,
        Button511.Click, Button512.Click, Button513.Click, Button514.Click, Button515.Click, Button516.Click, Button517.Click, Button518.Click,
        Button519.Click, Button520.Click, Button521.Click, Button522.Click, Button523.Click, Button524.Click, Button525.Click, Button526.Click,
        Button527.Click, Button528.Click, Button529.Click, Button530.Click, Button531.Click, Button532.Click, Button533.Click, Button534.Click,
        Button535.Click, Button536.Click, Button537.Click, Button538.Click, Button539.Click, Button540.Click, Button541.Click, Button542.Click,
        Button543.Click, Button544.Click, Button545.Click, Button546.Click, Button547.Click, Button548.Click, Button549.Click, Button550.Click,
        Button551.Click, Button552.Click, Button553.Click, Button554.Click, Button555.Click, Button556.Click, Button557.Click, Button558.Click,
        Button559.Click, Button560.Click, Button561.Click, Button562.Click, Button563.Click, Button564.Click, Button565.Click, Button566.Click,
        Button567.Click, Button568.Click, Button569.Click, Button570.Click, Button571.Click, Button572.Click, Button573.Click, Button574.Click,
        Button575.Click, Button576.Click, Button577.Click, Button578.Click, Button579.Click, Button580.Click, Button581.Click, Button582.Click,
        Button583.Click, Button584.Click, Button585.Click, Button586.Click, Button587.Click, Button588.Click, Button589.Click, Button590.Click,
        Button591.Click, Button592.Click, Button593.Click, Button594.Click, Button595.Click, Button596.Click, Button597.Click, Button598.Click,
        Button599.Click, Button600.Click, Button601.Click, Button602.Click, Button603.Click, Button604.Click, Button605.Click, Button606.Click,
        Button607.Click, Button608.Click, Button609.Click, Button610.Click, Button611.Click, Button612.Click, Button613.Click, Button614.Click,
        Button615.Click, Button616.Click, Button617.Click, Button618.Click, Button619.Click, Button620.Click, Button621.Click, Button622.Click,
        Button623.Click, Button624.Click, Button625.Click, Button626.Click, Button627.Click, Button628.Click, Button629.Click, Button630.Click,
        Button631.Click, Button632.Click, Button633.Click, Button634.Click, Button635.Click, Button636.Click, Button637.Click, Button638.Click,
        Button639.Click, Button640.Click, Button641.Click, Button642.Click, Button643.Click, Button644.Click, Button645.Click, Button646.Click,
        Button647.Click, Button648.Click, Button649.Click, Button650.Click, Button651.Click, Button652.Click, Button653.Click, Button654.Click,
        Button655.Click, Button656.Click, Button657.Click, Button658.Click, Button659.Click, Button660.Click, Button661.Click, Button662.Click,
        Button663.Click, Button664.Click, Button665.Click, Button666.Click, Button667.Click, Button668.Click, Button669.Click, Button670.Click,
        Button671.Click, Button672.Click, Button673.Click, Button674.Click, Button675.Click, Button676.Click, Button677.Click, Button678.Click,
        Button679.Click, Button680.Click, Button681.Click, Button682.Click, Button683.Click, Button684.Click, Button685.Click, Button686.Click,
        Button687.Click, Button688.Click, Button689.Click, Button690.Click, Button691.Click, Button692.Click, Button693.Click, Button694.Click,
        Button695.Click, Button696.Click, Button697.Click, Button698.Click, Button699.Click, Button701.Click
        ' A new 32x32 bitmap and brush are made on every click. Each selection therefore gets a
        ' fresh object in Form2.TBm instead of sharing one among clicks.
        Form2.TBm = New TextureBrush(New Bitmap(32, 32))
        ' Every event in the Handles list is a Button's Click, so sender can always be cast to
        ' Button. Its Image is the bitmap set by LoadSMB3GFX. If that image were Nothing, the
        ' TextureBrush constructor would throw.
        Form2.TB = New TextureBrush(CType(sender, Button).Image)
        ' TBm and TB are both replaced before this call, so ShowSelected runs only after both hold
        ' the clicked block's brushes. The 32, 32 passed here matches the size of the blank bitmap
        ' created above.
        Form2.ShowSelected(32, 32)
    End Sub
End Class
