''' <summary>
''' Turns a form full of buttons into a fixed link launcher. Each Click handler passes one
''' hard-coded web address to Process.Start, which asks the operating system shell to open it,
''' normally in the user's default browser. The handlers share no state and need no call order, so
''' any button can be clicked at any time and as often as the user likes, and each click starts a
''' fresh launch. The numbered buttons map by number to Google Drive file addresses: ButtonN opens
''' the address containing example-file-N, and Button66 alone points instead at a creator support
''' page. The Load and GroupBox1.Enter handlers exist but run no code.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Only the Handles clause ties this method to Button1's Click event, and the method name plays
    ''' no part in that wiring. Renaming the button therefore means editing this clause, or the
    ''' handler stops firing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A bare URL given to Process.Start relies on shell execution. On .NET Framework that is
        ' on by default, so the link opens in the default browser. On .NET Core and later the
        ' default is off, and this same call raises a Win32Exception.
        Process.Start("https://drive.google.com/file/d/example-file-01/view")
    End Sub

    ''' <summary>
    ''' sender and e go unused because each handler serves exactly one button and always opens the
    ''' same address.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The target is a literal, so changing where a button leads means editing this string.
        ' Buttons 1 to 9 use a zero-padded file number: Button2 opens example-file-02, not
        ' example-file-2.
        Process.Start("https://drive.google.com/file/d/example-file-02/view")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Process.Start does not wait for the browser. It returns once the shell has taken the
        ' request, so the form stays responsive, and a second click simply launches the address
        ' again.
        Process.Start("https://drive.google.com/file/d/example-file-03/view")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("https://drive.google.com/file/d/example-file-04/view")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Process.Start("https://drive.google.com/file/d/example-file-05/view")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://drive.google.com/file/d/example-file-06/view")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Process.Start("https://drive.google.com/file/d/example-file-07/view")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Process.Start("https://drive.google.com/file/d/example-file-08/view")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Process.Start("https://drive.google.com/file/d/example-file-09/view")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' From Button10 on, the file number is written without padding, so Button10 maps to
        ' example-file-10.
        Process.Start("https://drive.google.com/file/d/example-file-10/view")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' The Process value returned here is discarded. For a URL handed to the shell it can be
        ' Nothing, so no handler tracks, waits on or closes what it launched.
        Process.Start("https://drive.google.com/file/d/example-file-11/view")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Process.Start("https://drive.google.com/file/d/example-file-12/view")
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Process.Start("https://drive.google.com/file/d/example-file-13/view")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Process.Start("https://drive.google.com/file/d/example-file-14/view")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Process.Start("https://drive.google.com/file/d/example-file-15/view")
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Process.Start("https://drive.google.com/file/d/example-file-16/view")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Process.Start("https://drive.google.com/file/d/example-file-17/view")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Process.Start("https://drive.google.com/file/d/example-file-18/view")
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Process.Start("https://drive.google.com/file/d/example-file-19/view")
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Process.Start("https://drive.google.com/file/d/example-file-20/view")
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Process.Start("https://drive.google.com/file/d/example-file-21/view")
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Process.Start("https://drive.google.com/file/d/example-file-22/view")
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Process.Start("https://drive.google.com/file/d/example-file-23/view")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Process.Start("https://drive.google.com/file/d/example-file-24/view")
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' Every handler is Private, so other classes cannot call it directly. It runs when the
        ' user clicks the button, or when code calls that button's PerformClick, which raises the
        ' same Click event.
        Process.Start("https://drive.google.com/file/d/example-file-25/view")
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Process.Start("https://drive.google.com/file/d/example-file-26/view")
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Process.Start("https://drive.google.com/file/d/example-file-27/view")
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Process.Start("https://drive.google.com/file/d/example-file-28/view")
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Process.Start("https://drive.google.com/file/d/example-file-29/view")
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Process.Start("https://drive.google.com/file/d/example-file-30/view")
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Process.Start("https://drive.google.com/file/d/example-file-31/view")
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Process.Start("https://drive.google.com/file/d/example-file-32/view")
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Process.Start("https://drive.google.com/file/d/example-file-33/view")
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Process.Start("https://drive.google.com/file/d/example-file-34/view")
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Process.Start("https://drive.google.com/file/d/example-file-35/view")
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Process.Start("https://drive.google.com/file/d/example-file-36/view")
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Process.Start("https://drive.google.com/file/d/example-file-37/view")
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Process.Start("https://drive.google.com/file/d/example-file-38/view")
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Process.Start("https://drive.google.com/file/d/example-file-39/view")
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Process.Start("https://drive.google.com/file/d/example-file-40/view")
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Process.Start("https://drive.google.com/file/d/example-file-41/view")
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Process.Start("https://drive.google.com/file/d/example-file-42/view")
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        ' Button43 follows the same pattern as the handlers above it: the button number and the
        ' file number in the address are identical.
        Process.Start("https://drive.google.com/file/d/example-file-43/view")
    End Sub

    ''' <summary>
    ''' Button48 opens example-file-48. The number-to-file rule holds regardless of which button
    ''' numbers have handlers in this class.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Process.Start("https://drive.google.com/file/d/example-file-48/view")
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Process.Start("https://drive.google.com/file/d/example-file-49/view")
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Process.Start("https://drive.google.com/file/d/example-file-50/view")
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Process.Start("https://drive.google.com/file/d/example-file-51/view")
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        Process.Start("https://drive.google.com/file/d/example-file-52/view")
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        Process.Start("https://drive.google.com/file/d/example-file-53/view")
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Process.Start("https://drive.google.com/file/d/example-file-54/view")
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        Process.Start("https://drive.google.com/file/d/example-file-55/view")
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        Process.Start("https://drive.google.com/file/d/example-file-56/view")
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        Process.Start("https://drive.google.com/file/d/example-file-57/view")
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        Process.Start("https://drive.google.com/file/d/example-file-58/view")
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        Process.Start("https://drive.google.com/file/d/example-file-59/view")
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        Process.Start("https://drive.google.com/file/d/example-file-60/view")
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        Process.Start("https://drive.google.com/file/d/example-file-61/view")
    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click
        Process.Start("https://drive.google.com/file/d/example-file-62/view")
    End Sub

    ''' <summary>
    ''' Button65 is declared before Button64 and Button63, but declaration order has no effect. Each
    ''' of these three handlers is reached only through its own Handles clause and still opens the
    ''' file matching its own number.
    ''' </summary>
    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        Process.Start("https://drive.google.com/file/d/example-file-65/view")
    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        Process.Start("https://drive.google.com/file/d/example-file-64/view")
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        Process.Start("https://drive.google.com/file/d/example-file-63/view")
    End Sub

    ''' <summary>
    ''' Runs once when the form first loads but does no setup. All link targets therefore live in
    ''' the individual Click handlers, not in any list built at startup.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Button66 breaks the numbering rule. Its address has no file number at all and leads to a
    ''' creator support page instead of a Drive file.
    ''' </summary>
    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        ' This is the only target outside Drive, so a change to the support page touches just this
        ' one string.
        Process.Start("https://www.buymeacoffee.com/example-creator")

    End Sub

    ''' <summary>
    ''' Button68 is declared ahead of Button67. As with the 63 to 65 group, placement is irrelevant,
    ''' and each button still opens the file that matches its number.
    ''' </summary>
    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        ' From this handler on, each address ends in ?usp=sharing, the query Drive appends to
        ' share links. The file itself is chosen by the ID between /d/ and /view, so the suffix
        ' does not change which file opens.
        Process.Start("https://drive.google.com/file/d/example-file-68/view?usp=sharing")
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        ' Button67 opens example-file-67 even though its handler comes after Button68's.
        Process.Start("https://drive.google.com/file/d/example-file-67/view?usp=sharing")
    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click
        Process.Start("https://drive.google.com/file/d/example-file-69/view?usp=sharing")

    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        Process.Start("https://drive.google.com/file/d/example-file-70/view?usp=sharing")
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        Process.Start("https://drive.google.com/file/d/example-file-71/view?usp=sharing")

    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        Process.Start("https://drive.google.com/file/d/example-file-72/view?usp=sharing")

    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        Process.Start("https://drive.google.com/file/d/example-file-73/view?usp=sharing")

    End Sub

    ''' <summary>
    ''' Fires when focus moves into GroupBox1 but does nothing. Entering the group has no effect on
    ''' any link, and clicks on the buttons inside it are still handled by their own Click handlers.
    ''' </summary>
    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        ' Button74 follows the same share-link form as its neighbours:
        ' /d/example-file-74/view?usp=sharing.
        Process.Start("https://drive.google.com/file/d/example-file-74/view?usp=sharing")

    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        Process.Start("https://drive.google.com/file/d/example-file-75/view?usp=sharing")

    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        ' If no program is registered to open web links, the shell launch fails. No handler
        ' catches that failure, so it surfaces through the form's Click event.
        Process.Start("https://drive.google.com/file/d/example-file-76/view?usp=sharing")
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        Process.Start("https://drive.google.com/file/d/example-file-77/view?usp=sharing")

    End Sub

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        Process.Start("https://drive.google.com/file/d/example-file-78/view?usp=sharing")

    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
        Process.Start("https://drive.google.com/file/d/example-file-79/view?usp=sharing")

    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        Process.Start("https://drive.google.com/file/d/example-file-80/view?usp=sharing")

    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        Process.Start("https://drive.google.com/file/d/example-file-81/view?usp=sharing")

    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        Process.Start("https://drive.google.com/file/d/example-file-82/view?usp=sharing")

    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        ' Each string is passed to the shell exactly as written, with no encoding or validation.
        ' Any character added to an address reaches the browser unchanged.
        Process.Start("https://drive.google.com/file/d/example-file-83/view?usp=sharing")

    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.Click
        Process.Start("https://drive.google.com/file/d/example-file-84/view?usp=sharing")

    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click
        Process.Start("https://drive.google.com/file/d/example-file-85/view?usp=sharing")

    End Sub

    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        Process.Start("https://drive.google.com/file/d/example-file-86/view?usp=sharing")

    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click
        Process.Start("https://drive.google.com/file/d/example-file-87/view?usp=sharing")

    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.Click
        Process.Start("https://drive.google.com/file/d/example-file-88/view?usp=sharing")

    End Sub

    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.Click
        Process.Start("https://drive.google.com/file/d/example-file-89/view?usp=sharing")

    End Sub

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        ' Button90 opens example-file-90. Here the button number, the file number and the share
        ' suffix all follow the pattern used from Button67 on.
        Process.Start("https://drive.google.com/file/d/example-file-90/view?usp=sharing")

    End Sub

    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click
        Process.Start("https://drive.google.com/file/d/example-file-91/view?usp=sharing")

    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click
        Process.Start("https://drive.google.com/file/d/example-file-92/view?usp=sharing")

    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click
        Process.Start("https://drive.google.com/file/d/example-file-93/view?usp=sharing")

    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        Process.Start("https://drive.google.com/file/d/example-file-94/view?usp=sharing")

    End Sub

    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click
        Process.Start("https://drive.google.com/file/d/example-file-95/view?usp=sharing")

    End Sub

    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click
        Process.Start("https://drive.google.com/file/d/example-file-96/view?usp=sharing")

    End Sub

    Private Sub Button97_Click(sender As Object, e As EventArgs) Handles Button97.Click
        ' Because every target is hard-coded, adding a link means adding a button and a matching
        ' handler with its own Handles clause. No existing handler needs to change.
        Process.Start("https://drive.google.com/file/d/example-file-97/view?usp=sharing")

    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.Click
        Process.Start("https://drive.google.com/file/d/example-file-98/view?usp=sharing")

    End Sub

    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.Click
        Process.Start("https://drive.google.com/file/d/example-file-99/view?usp=sharing")

    End Sub

    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.Click
        ' Button100 is the highest-numbered handler, and its file number has three digits, which
        ' confirms that padding applies only to Buttons 1 to 9.
        Process.Start("https://drive.google.com/file/d/example-file-100/view?usp=sharing")

    End Sub
End Class
