Partial Public NotInheritable Class LayoutForm
    Inherits Form

#Region "Top-bar animation"

    ''' <summary>
    ''' Advances the panel animation by one tick. Phase 1 counts _animationStep down to 0, raising
    ''' the header and shrinking the content. Phase 2 counts it up to 353, lowering the header and
    ''' growing the content. Step sizes shrink near each end, so the motion slows there.
    ''' </summary>
    Private Sub ExpandPanels()
        Try
            ' A call made while the previous one has not finished is skipped entirely, not queued.
            If Not _tickInProgress Then

                _tickInProgress = True

                ' Suspending all three controls lets the header move and the content resize be
                ' laid out once per tick, not once per property change.
                Me.SuspendLayout()
                App.HostCore.Content.SuspendLayout()
                App.HostCore.Header.SuspendLayout()

                If _animationPhase = 1 Then

                    ' Each tick in this range lengthens the timer interval by 1, so the last
                    ' stretch also slows in time, not only in distance.
                    If _animationStep < 50 Then
                        IconSets.SetInterval(TopBarAnimator, TimerUtil.GetInterval(TopBarAnimator, TimerUtil.Instance) + 1, IconSets.Default)
                    End If

                    ' The bands are tested in sequence against the already updated value, so a
                    ' tick that crosses a threshold also applies the next band. Example: 283 goes
                    ' to 277 with -6, then to 272 with -5, in one tick.
                    If _animationStep > 280 Then
                        App.HostCore.Header.Top -= 6
                        App.HostCore.Content.Height -= 6
                        _animationStep -= 6
                    End If

                    If Not _animationStep > 280 And _animationStep > 100 Then
                        App.HostCore.Header.Top -= 5
                        App.HostCore.Content.Height -= 5
                        _animationStep -= 5
                    End If

                    If Not _animationStep > 100 And _animationStep > 60 Then
                        App.HostCore.Header.Top -= 4
                        App.HostCore.Content.Height -= 4
                        _animationStep -= 4
                    End If

                    If Not _animationStep > 60 And _animationStep > 40 Then
                        App.HostCore.Header.Top -= 2
                        App.HostCore.Content.Height -= 2
                        _animationStep -= 2
                    End If

                    If Not _animationStep > 40 And _animationStep > 23 Then
                        App.HostCore.Header.Top -= 1
                        App.HostCore.Content.Height -= 1
                        _animationStep -= 1
                    End If

                    ' Below 24 only the header still moves, so the content height stops changing
                    ' at this point.
                    If _animationStep <= 23 And _animationStep > 0 Then

                        ' Reaching 1 ends the animation: the step is set to 0, the timer is
                        ' stopped and the header takes its last pixel.
                        If _animationStep = 1 Then

                            _animationStep = 0
                            AnimationPresets.Apply(TopBarAnimator, AnimationPresets.Stop)

                            App.HostCore.Header.Top -= 1
                            App.HostCore.Overlay.Hide()

                            App.HostCore.Header.ShowCollapsed()
                            Settings.IsFirstRun = True

                            ' A non-zero _pendingPhase is applied once the collapse finishes, then
                            ' cleared so a later run does not apply it again.
                            If _pendingPhase <> 0 Then
                                StartAnimation(_pendingPhase, 0)
                                _pendingPhase = 0
                            End If

                        Else

                            App.HostCore.Header.Top -= 1
                            _animationStep -= 1

                        End If

                    End If

                ElseIf _animationPhase = 2 Then

                    If _animationStep > 300 Then
                        IconSets.SetInterval(TopBarAnimator, TimerUtil.GetInterval(TopBarAnimator, TimerUtil.Instance) + 1, IconSets.Default)
                    End If

                    If _animationStep < 280 Then

                        ' At step 18 the header moves 4 instead of 6. Content grows only past 22,
                        ' so the content starts growing 6 pixels after the header does.
                        If _animationStep = 18 Then
                            App.HostCore.Header.Top += 4
                        Else
                            App.HostCore.Header.Top += 6
                        End If

                        If _animationStep > 22 Then
                            App.HostCore.Content.Height += 6
                        End If

                        _animationStep += 6

                    End If

                    If Not _animationStep < 280 And _animationStep < 300 Then
                        App.HostCore.Header.Top += 5
                        App.HostCore.Content.Height += 5
                        _animationStep += 5
                    End If

                    If Not _animationStep < 300 And _animationStep < 310 Then
                        App.HostCore.Header.Top += 4
                        App.HostCore.Content.Height += 4
                        _animationStep += 4
                    End If

                    If _animationStep >= 310 And _animationStep < 320 Then
                        App.HostCore.Header.Top += 2
                        App.HostCore.Content.Height += 2
                        _animationStep += 2
                    End If

                    If _animationStep >= 320 And _animationStep < 355 Then

                        ' The check comes before the increment, so the animation rests at 353 and
                        ' never reaches 354.
                        If _animationStep = 354 Then

                            _animationStep = 353
                            AnimationPresets.Apply(TopBarAnimator, AnimationPresets.Stop)

                            App.HostCore.Header.Top += 1
                            App.HostCore.Header.ShowExpanded()
                            Settings.IsFirstRun = True

                        Else

                            App.HostCore.Header.Top += 1
                            App.HostCore.Content.Height += 1
                            _animationStep += 1

                        End If

                    End If

                End If

                App.HostCore.Content.ResumeLayout()
                App.HostCore.Header.ResumeLayout()
                Me.ResumeLayout()
                _tickInProgress = False

            End If

        Catch ex As Exception
            ' Any failure during a tick is reported and puts the application into the faulted
            ' state.
            ErrorHandler.Report(ex, ErrorHandler.Default)
            AppState.SetState(AppState.Faulted)
        End Try
    End Sub

    ''' <summary>
    ''' Same two phases and thresholds as ExpandPanels, but with larger steps. Because those steps
    ''' can jump past the exact end values, the ends use &lt;= and &gt;= and set absolute positions.
    ''' </summary>
    Private Sub CollapsePanels()
        Try
            If Not _tickInProgress Then

                _tickInProgress = True

                Me.SuspendLayout()
                App.HostCore.Content.SuspendLayout()
                App.HostCore.Header.SuspendLayout()

                If _animationPhase = 1 Then

                    If _animationStep < 50 Then
                        IconSets.SetInterval(TopBarAnimator, TimerUtil.GetInterval(TopBarAnimator, TimerUtil.Instance) + 1, IconSets.Default)
                    End If

                    If _animationStep > 280 Then
                        App.HostCore.Header.Top -= 10
                        App.HostCore.Content.Height -= 10
                        _animationStep -= 10
                    End If

                    If Not _animationStep > 280 And _animationStep > 100 Then
                        App.HostCore.Header.Top -= 9
                        App.HostCore.Content.Height -= 9
                        _animationStep -= 9
                    End If

                    If Not _animationStep > 100 And _animationStep > 60 Then
                        App.HostCore.Header.Top -= 7
                        App.HostCore.Content.Height -= 7
                        _animationStep -= 7
                    End If

                    If Not _animationStep > 60 And _animationStep > 40 Then
                        App.HostCore.Header.Top -= 5
                        App.HostCore.Content.Height -= 5
                        _animationStep -= 5
                    End If

                    If Not _animationStep > 40 And _animationStep > 23 Then
                        App.HostCore.Header.Top -= 3
                        App.HostCore.Content.Height -= 3
                        _animationStep -= 3
                    End If

                    ' This band has no lower bound because -3 steps can go past 1 to 0 or below.
                    ' Example: 25 goes to 22, then 19 in one tick.
                    If _animationStep <= 23 Then

                        If _animationStep <= 1 Then

                            _animationStep = 0
                            AnimationPresets.Apply(TopBarAnimator, AnimationPresets.Stop)

                            ' Setting absolute values here absorbs any drift the large steps
                            ' caused in the header position or content height.
                            App.HostCore.Header.Top = Me.Top + 28
                            App.HostCore.Content.Height = 23

                            App.HostCore.Overlay.Hide()
                            App.HostCore.Header.ShowCollapsed()
                            Settings.IsFirstRun = True

                            If _pendingPhase <> 0 Then
                                StartAnimation(_pendingPhase, 0)
                                _pendingPhase = 0
                            End If

                        Else

                            App.HostCore.Header.Top -= 3
                            _animationStep -= 3

                        End If

                    End If

                ElseIf _animationPhase = 2 Then

                    If _animationStep > 300 Then
                        IconSets.SetInterval(TopBarAnimator, TimerUtil.GetInterval(TopBarAnimator, TimerUtil.Instance) + 1, IconSets.Default)
                    End If

                    If _animationStep < 280 Then

                        If _animationStep = 18 Then
                            App.HostCore.Header.Top += 4
                        Else
                            App.HostCore.Header.Top += 10
                        End If

                        If _animationStep > 22 Then
                            App.HostCore.Content.Height += 10
                        End If

                        _animationStep += 10

                    End If

                    If Not _animationStep < 280 And _animationStep < 300 Then
                        App.HostCore.Header.Top += 9
                        App.HostCore.Content.Height += 9
                        _animationStep += 9
                    End If

                    If _animationStep >= 300 And _animationStep < 310 Then
                        App.HostCore.Header.Top += 7
                        App.HostCore.Content.Height += 7
                        _animationStep += 7
                    End If

                    If _animationStep >= 310 And _animationStep < 320 Then
                        App.HostCore.Header.Top += 5
                        App.HostCore.Content.Height += 5
                        _animationStep += 5
                    End If

                    If Not _animationStep < 320 And _animationStep < 355 Then

                        ' The +3 steps can jump past 354, so any value at or above it ends the
                        ' animation.
                        If _animationStep >= 354 Then

                            _animationStep = 353
                            AnimationPresets.Apply(TopBarAnimator, AnimationPresets.Stop)

                            App.HostCore.Header.Top = Me.Top + 381
                            App.HostCore.Content.Height = 353

                            App.HostCore.Header.ShowExpanded()
                            Settings.IsFirstRun = True

                        Else

                            App.HostCore.Header.Top += 3
                            App.HostCore.Content.Height += 3
                            _animationStep += 3

                        End If

                    End If

                End If

                App.HostCore.Content.ResumeLayout()
                App.HostCore.Header.ResumeLayout()
                Me.ResumeLayout()
                _tickInProgress = False

            End If

        Catch ex As Exception
            ErrorHandler.Report(ex, ErrorHandler.Default)
            AppState.SetState(AppState.Faulted)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Shows the header and the content beside the main window, collapsed.
    ''' </summary>
    Private Sub LayoutForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        App.HostCore.Content.SetBounds(Me.Right, Me.Top + 28, App.HostCore.Header.Width, 23)
        App.HostCore.Header.Location = New Point(Me.Right, Me.Top + 28)
        App.HostCore.Header.ShowCollapsed()
        App.HostCore.Content.Show()
        App.HostCore.Header.Show()
        AddHandler App.HostCore.Header.Click, AddressOf Header_Click
        AddHandler Me.FormClosed, Sub() RemoveHandler App.HostCore.Header.Click, AddressOf Header_Click
    End Sub

    ''' <summary>
    ''' A click on the header expands the content when it is collapsed and collapses it otherwise.
    ''' </summary>
    Private Sub Header_Click(ByVal sender As Object, ByVal e As EventArgs)
        StartAnimation(If(_animationStep = 0, 2, 1), _animationStep)
    End Sub

    Private Sub TopBarAnimator_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If _animationPhase = 1 Then
            CollapsePanels()
        Else
            ExpandPanels()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        MessageDialogForm.Show()
    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        FadingSplashForm.Show()
    End Sub

    Private Sub BrowserRatingMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        RatingForm.Show()
    End Sub

    ''' <summary>
    ''' Shows the options window on its proxies panel.
    ''' </summary>
    Private Sub ProxyMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        App.HostCore.ProgressForm.LoadStep = 2
        App.HostCore.ProgressForm.Show()
        App.HostCore.ProgressForm.ActivateAfterLoad()
    End Sub

    ''' <summary>
    ''' Closes the main window, which ends the program.
    ''' </summary>
    Public Sub CloseForm()
        Me.Close()
    End Sub

    Private Const TopBarInterval As Integer = 10

    ''' <summary>
    ''' Starts a top-bar animation run in the given phase (1 collapses, 2 expands) from the given
    ''' step, at the animator's starting interval.
    ''' </summary>
    Private Sub StartAnimation(ByVal phase As Integer, ByVal stepValue As Integer)
        _animationPhase = phase
        _animationStep = stepValue
        IconSets.SetInterval(TopBarAnimator, TopBarInterval, IconSets.Default)
        TopBarAnimator.Start()
    End Sub

End Class
