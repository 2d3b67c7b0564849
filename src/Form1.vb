''' <summary>
''' Form1 is a selection screen built from Flash controls whose movies are loaded from files under
''' the application's startup folder. Ten item movies report back through FSCommand: "end" sets that
''' item's slot in the shared br array to 1 and "fin" sets it back to 0, with a matching f flag kept
''' per instance. Entering control 11 plays every item whose slot is still 0 and marks it, and st
''' stops this from repeating until an FSCommand arrives. Entering control 12 opens the form for the
''' lowest marked slot, or swaps the movie in control 16 when no slot is marked. Entering control 13
''' always opens Form12. flg decides whether closing this form ends the application.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' f1 to f10 mirror br(0) to br(9) for this instance. st is 0 while the play-all handler is
    ''' armed and 1 after it has run, and every FSCommand handler sets it back to 0.
    ''' </summary>
    Private f1, f2, f3, f4, f5, f6, f7, f8, f9, f10, st As Integer

    Public Sub New()
        MyBase.New()

        f1 = 0 : f2 = 0 : f3 = 0 : f4 = 0 : f5 = 0 : f6 = 0 : f7 = 0 : f8 = 0 : f9 = 0 : f10 = 0 : st = 0

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化後の処理をここに追加します。

    End Sub
    Public Shared qw As Form3

    ''' <summary>
    ''' Because these arrays are Shared, their values outlive any single Form1 instance. Load clears
    ''' br but leaves ff as it was.
    ''' </summary>
    Public Shared br(9) As Integer, ff(9) As Integer
    ''' <summary>
    ''' flg is True once Load has run. Each handler that moves to another form sets it to False
    ''' before Close, so the Closed handler does not call Application.Exit.
    ''' </summary>
    Dim flg As Boolean
    ''' <summary>
    ''' Each path starts as the startup folder and Load appends a relative file name with &amp;=.
    ''' Load must therefore run only once per instance, or the suffix would be added twice.
    ''' </summary>
    Private sta As String = Application.StartupPath
    Private sta2 As String = Application.StartupPath
    Private sta3 As String = Application.StartupPath
    Private sta4 As String = Application.StartupPath
    Private sta5 As String = Application.StartupPath
    Private sta6 As String = Application.StartupPath
    Private sta7 As String = Application.StartupPath
    Private sta8 As String = Application.StartupPath
    Private sta9 As String = Application.StartupPath
    Private sta10 As String = Application.StartupPath
    Private sta11 As String = Application.StartupPath
    Private sta12 As String = Application.StartupPath
    Private sta13 As String = Application.StartupPath
    Private sta14 As String = Application.StartupPath
    Private sta16 As String = Application.StartupPath
    Private sta17 As String = Application.StartupPath
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        sta &= "\sotuken\アイコン\ti.swf"
        sta2 &= "\sotuken\アイコン\natei.swf"
        sta3 &= "\sotuken\アイコン\yasai.swf"
        sta4 &= "\sotuken\アイコン\hirai.swf"
        sta5 &= "\sotuken\アイコン\cupi.swf"
        sta6 &= "\sotuken\アイコン\mukii.swf"
        sta7 &= "\sotuken\アイコン\sirii.swf"
        sta8 &= "\sotuken\アイコン\kisoi.swf"
        sta9 &= "\sotuken\アイコン\koutui.swf"
        sta10 &= "\sotuken\アイコン\seichoui.swf"
        sta11 &= "\sotuken\アイコン\zenbui.swf"
        sta12 &= "\sotuken\アイコン\hajimei.swf"
        sta13 &= "\sotuken\アイコン\modorui.swf"
        sta16 &= "\sotuken\gsentaku.swf"
        sta17 &= "\sotuken\nosen.swf"

        ' Controls and paths are not paired by number. For example, control 2 gets sta4, control 5
        ' gets sta2 and control 9 gets sta3. The FSCommand handlers use the control number to pick
        ' the slot.
        AxShockwaveFlash1.LoadMovie(0, sta)
        AxShockwaveFlash5.LoadMovie(0, sta2)
        AxShockwaveFlash2.LoadMovie(0, sta4)
        AxShockwaveFlash3.LoadMovie(0, sta5)
        AxShockwaveFlash4.LoadMovie(0, sta6)
        AxShockwaveFlash11.LoadMovie(0, sta11)
        AxShockwaveFlash12.LoadMovie(0, sta12)
        AxShockwaveFlash13.LoadMovie(0, sta13)

        AxShockwaveFlash6.LoadMovie(0, sta7)
        AxShockwaveFlash7.LoadMovie(0, sta8)
        AxShockwaveFlash8.LoadMovie(0, sta9)
        AxShockwaveFlash9.LoadMovie(0, sta3)
        AxShockwaveFlash10.LoadMovie(0, sta10)
        ' sta17 is not loaded here. It replaces this movie in control 16 only when control 12 is
        ' entered with no slot marked.
        AxShockwaveFlash16.LoadMovie(0, sta16)

        ' Each new Form1 starts with no item marked, even though br is shared and earlier forms
        ' may have set it.
        For i = 0 To 9 Step 1
            br(i) = 0
        Next
        '問題外す-------------------
        ff(6) = 1 : ff(7) = 1 : ff(8) = 1
        For i = 0 To 9 Step 1
            If ff(i) = 0 Then
                Exit For
            End If
        Next

        flg = True
        ' The cursor is moved to screen point (5,30). It is then clipped to the form's screen
        ' rectangle, because Location is given in screen coordinates for a top-level form.
        Cursor.Position = New System.Drawing.Point(5, 30)
        Dim rct As New Rectangle(Me.Location, Me.Size)
        Cursor.Clip = rct
        ' Setting the maximum and minimum to the same value fixes the size at 1048x510.
        ' SizeChanged then gives gb1 1048-256=792 by 510-214=296.
        Me.MaximumSize = New Size(1048, 510)
        Me.MinimumSize = New Size(1048, 510)
    End Sub

    Private Sub Form1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Application.Exit runs only when the form closes while flg is still True, that is, when
        ' the user closes it rather than a handler moving to another form.
        If flg Then
            Application.Exit()
        End If
    End Sub

    Private Sub Form1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

        gb1.Size = New Size(Me.Width - 256, Me.Height - 214)
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseMove

        ' The clip is rebuilt from the current Location on every mouse move over PictureBox1, so
        ' it follows the form if it has moved.
        Dim rct As New Rectangle(Me.Location, Me.Size)
        Cursor.Clip = rct
    End Sub

    ''' <summary>
    ''' Slot 0 belongs to control 1. Any other argument leaves br(0) and f1 unchanged but still
    ''' re-arms st.
    ''' </summary>
    Private Sub AxShockwaveFlash1_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash1.FSCommand

        st = 0
        If e.args = "end" Then
            f1 = 1
            br(0) = 1
        ElseIf e.args = "fin" Then
            f1 = 0
            br(0) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash2_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash2.FSCommand
        st = 0
        If e.args = "end" Then
            f2 = 1
            br(1) = 1
        ElseIf e.args = "fin" Then
            f2 = 0
            br(1) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash3_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash3.FSCommand
        st = 0
        If e.args = "end" Then
            f3 = 1
            br(2) = 1
        ElseIf e.args = "fin" Then
            f3 = 0
            br(2) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash5_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash5.FSCommand
        st = 0
        If e.args = "end" Then
            f5 = 1
            br(4) = 1
        ElseIf e.args = "fin" Then
            f5 = 0
            br(4) = 0
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause. FSCommand events from control 10 are handled by
    ''' AxShockwaveFlash10_FSCommand1, which makes the same updates to br(9).
    ''' </summary>
    Private Sub AxShockwaveFlash10_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent)
        st = 0
        If e.args = "end" Then
            f10 = 1
            br(9) = 1
        ElseIf e.args = "fin" Then
            f10 = 0
            br(9) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash4_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash4.FSCommand
        st = 0
        If e.args = "end" Then
            f4 = 1
            br(3) = 1
        ElseIf e.args = "fin" Then
            f4 = 0
            br(3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Enter fires when this control receives focus. For example, if only br(2)=1 is set, nine
    ''' movies play and control 3 is skipped, and afterwards all ten slots are 1. A second Enter
    ''' does nothing until an FSCommand sets st back to 0.
    ''' </summary>
    Private Sub AxShockwaveFlash11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash11.Enter

        If st = 0 Then
            If br(0) = 0 Then
                br(0) = 1
                AxShockwaveFlash1.Play()
            End If
            If br(1) = 0 Then
                br(1) = 1
                AxShockwaveFlash2.Play()
            End If
            If br(2) = 0 Then
                br(2) = 1
                AxShockwaveFlash3.Play()
            End If
            If br(3) = 0 Then
                br(3) = 1
                AxShockwaveFlash4.Play()
            End If
            If br(4) = 0 Then
                br(4) = 1
                AxShockwaveFlash5.Play()
            End If
            If br(5) = 0 Then
                br(5) = 1
                AxShockwaveFlash6.Play()
            End If
            If br(6) = 0 Then
                br(6) = 1
                AxShockwaveFlash7.Play()
            End If
            If br(7) = 0 Then
                br(7) = 1
                AxShockwaveFlash8.Play()
            End If
            If br(8) = 0 Then
                br(8) = 1
                AxShockwaveFlash9.Play()
            End If
            If br(9) = 0 Then
                br(9) = 1
                AxShockwaveFlash10.Play()
            End If
        End If

        st = 1
    End Sub

    ''' <summary>
    ''' The ElseIf chain opens one form only, chosen by the lowest marked slot. For example, with
    ''' br(3)=1 and br(7)=1 it opens Form5, not Form10. Slots 7, 8 and 9 open Form10, Form11 and
    ''' Form14. flg is cleared first so that Me.Close does not end the application.
    ''' </summary>
    Private Sub AxShockwaveFlash12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash12.Enter

        If br(0) = 1 Or br(1) = 1 Or br(2) = 1 Or br(3) = 1 Or br(4) = 1 Or br(5) = 1 Or br(6) = 1 Or br(7) = 1 Or br(8) = 1 Or br(9) = 1 Then
            flg = False
            If br(0) = 1 Then
                Dim sen As New Form2
                sen.Visible = True
                Me.Close()
            ElseIf br(1) = 1 Then
                Dim sen As New Form3
                sen.Visible = True
                Me.Close()
            ElseIf br(2) = 1 Then
                Dim sen As New Form4
                sen.Visible = True
                Me.Close()

            ElseIf br(3) = 1 Then
                Dim sen As New Form5
                sen.Visible = True
                Me.Close()
            ElseIf br(4) = 1 Then
                Dim sen As New Form6
                sen.Visible = True
                Me.Close()
            ElseIf br(5) = 1 Then
                Dim sen As New Form7
                sen.Visible = True
                Me.Close()
            ElseIf br(6) = 1 Then
                Dim sen As New Form8
                sen.Visible = True
                Me.Close()
            ElseIf br(7) = 1 Then
                Dim sen As New Form10
                sen.Visible = True
                Me.Close()
            ElseIf br(8) = 1 Then
                Dim sen As New Form11
                sen.Visible = True
                Me.Close()
            ElseIf br(9) = 1 Then
                Dim sen As New Form14
                sen.Visible = True
                Me.Close()
            End If
        Else
            ' When no slot is marked, the form stays open and control 16 shows the sta17 movie
            ' instead of the sta16 movie.
            AxShockwaveFlash16.LoadMovie(0, sta17)
        End If
    End Sub

    ''' <summary>
    ''' Unlike control 12, this handler checks no slot. It always moves to Form12.
    ''' </summary>
    Private Sub AxShockwaveFlash13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash13.Enter

        flg = False
        Dim sen As New Form12
        sen.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Control 6 maps to slot 5, which is the one step from control number to array index that
    ''' every item handler follows.
    ''' </summary>
    Private Sub AxShockwaveFlash6_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash6.FSCommand
        st = 0
        If e.args = "end" Then
            f6 = 1
            br(5) = 1
        ElseIf e.args = "fin" Then
            f6 = 0
            br(5) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash7_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash7.FSCommand
        st = 0
        If e.args = "end" Then
            f7 = 1
            br(6) = 1
        ElseIf e.args = "fin" Then
            f7 = 0
            br(6) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash8_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash8.FSCommand
        st = 0
        If e.args = "end" Then
            f8 = 1
            br(7) = 1
        ElseIf e.args = "fin" Then
            f8 = 0
            br(7) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash9_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash9.FSCommand
        st = 0
        If e.args = "end" Then
            f9 = 1
            br(8) = 1
        ElseIf e.args = "fin" Then
            f9 = 0
            br(8) = 0
        End If
    End Sub

    ''' <summary>
    ''' This is the handler wired to control 10. It applies slot 9 and f10 in the same way as the
    ''' other item handlers.
    ''' </summary>
    Private Sub AxShockwaveFlash10_FSCommand1(ByVal sender As System.Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash10.FSCommand
        st = 0
        If e.args = "end" Then
            f10 = 1
            br(9) = 1
        ElseIf e.args = "fin" Then
            f10 = 0
            br(9) = 0
        End If
    End Sub
End Class
