Partial Class Form1

    Private ACM As AspenCustomModelerLibrary.AspenModelerSimulation

    ' This flag is used to ignore events while setting up the initial
    ' input values.
    Private bInitializing As Boolean

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()

        ' Set before the controls are built, so any ValueChanged or Tick raised during setup
        ' returns early instead of using a Nothing ACM.
        bInitializing = True
        'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

    Private Sub cmdRun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRun.Click
        ' An error from ACM.Run is shown and leaves Run enabled and Pause disabled.
        On Error Resume Next
        ' Run and its menu item are disabled before the call, so a second click cannot start
        ' another run while the first is pending.
        cmdRun.Enabled = False
        mnuFileRun.Enabled = cmdRun.Enabled
        ACM.Run(False)
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            cmdRun.Enabled = True
            mnuFileRun.Enabled = cmdRun.Enabled
            Exit Sub
        End If
        cmdPause.Enabled = True
        mnuFilePause.Enabled = cmdPause.Enabled
    End Sub

    Private Sub cmdPause_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPause.Click
        cmdPause.Enabled = False
        mnuFilePause.Enabled = cmdPause.Enabled
        ACM.Pause()
        cmdRun.Enabled = True
        mnuFileRun.Enabled = cmdRun.Enabled
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' The modeler application quits before the reference is dropped, and End then stops the
        ' program at once.
        ACM.Application.Quit()
        ACM = Nothing
        End
    End Sub

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim filename As String

        'Attempt to get the parent directory.
        filename = CurDir() & "\..\FiveTank.acmf"

        ' For example, with CurDir C:\a\b this tries C:\a\b\..\FiveTank.acmf (that is,
        ' C:\a\FiveTank.acmf) first, then C:\a\b\FiveTank.acmf.
        If (My.Computer.FileSystem.FileExists(filename) = False) Then

            'Parent directory wasn't valid.  Try the current directory.
            filename = CurDir() & "\FiveTank.acmf"
            If (My.Computer.FileSystem.FileExists(filename) = False) Then

                'No valid file found.
                MsgBox(filename & " not found")
                End
            End If
        End If

        'Connect to the ACM file.
        ACM = GetObject(filename)

        'Get initial values of the input variables.
        nudFeedFlow.Value = ACM.Flowsheet.tank1.flowin.flow.Value

        ' Cleared only after the spinner has been set from the model, so the ValueChanged raised
        ' by that assignment does not write the same value back.
        bInitializing = False
    End Sub

    Public Sub mnuFileExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileExit.Click
        ' The menu items reuse the button handlers, so both sets of enabled flags change together.
        cmdExit_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuFileRun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileRun.Click
        cmdRun_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuFilePause_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFilePause.Click
        cmdPause_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuHelpAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAbout.Click
        MsgBox("Five Tank Example")
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim val As Double

        ' Skips ticks that fire before Load has connected ACM.
        If bInitializing Then Return

        val = ACM.Flowsheet.tank1.vol.Value
        ' F2 gives two decimals, so 7.456 is shown as 7.46.
        Text1.Text = val.ToString("F2")
        SetTBColor(Text1)

        val = ACM.Flowsheet.tank2.vol.Value
        Text2.Text = val.ToString("F2")
        SetTBColor(Text2)

        val = ACM.Flowsheet.tank3.vol.Value
        Text3.Text = val.ToString("F2")
        SetTBColor(Text3)

        val = ACM.Flowsheet.tank4.vol.Value
        Text4.Text = val.ToString("F2")
        SetTBColor(Text4)

        val = ACM.Flowsheet.tank5.vol.Value
        Text5.Text = val.ToString("F2")
        SetTBColor(Text5)

    End Sub

    'Sets the color according to the value
    Private Sub SetTBColor(ByVal TB As TextBox)
        ' The formatted text is compared with numbers through implicit conversion. Both bounds are
        ' allowed: 1.00 and 15.00 show green, while 0.99 and 15.01 show red.
        If TB.Text < 1 Or TB.Text > 15 Then
            TB.ForeColor = Color.Red
        Else
            TB.ForeColor = Color.Green
        End If
    End Sub

    Private Sub nudFeedFlow_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFeedFlow.ValueChanged
        If bInitializing Then Return
        ' The spinner's Decimal value is converted to Double for the model variable.
        ACM.Flowsheet.tank1.flowin.flow.Value = CDbl(nudFeedFlow.Value)
    End Sub
End Class
