' Stand-in for the Shockwave Flash ActiveX control: Flash Player through COM, a renderer that
' cannot be had here. It plays no movie. It paints the path of the movie it holds and whether that
' movie plays, and a click on it stands in for an icon movie: a movie that is not playing starts and
' sends FSCommand with args "end"; one that is playing stops and sends "fin".
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Delegate Sub _IShockwaveFlashEvents_FSCommandEventHandler(ByVal sender As Object, ByVal e As _IShockwaveFlashEvents_FSCommandEvent)

Public Class _IShockwaveFlashEvents_FSCommandEvent
    Public command As String
    Public args As String

    Public Sub New(ByVal command As String, ByVal args As String)
        Me.command = command
        Me.args = args
    End Sub
End Class

Public Class AxShockwaveFlash
    Inherits Control
    Implements ISupportInitialize

    Public Event FSCommand As _IShockwaveFlashEvents_FSCommandEventHandler

    Public Property ContainingControl As ContainerControl
    Public Property OcxState As AxHost.State
    Public Property Movie As String
    Public Property Playing As Boolean

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Sub LoadMovie(ByVal layer As Integer, ByVal url As String)
        Movie = url
        Invalidate()
    End Sub

    Public Sub Play()
        Playing = True
        Invalidate()
    End Sub

    Public Sub RaiseOnFSCommand(ByVal sender As Object, ByVal e As _IShockwaveFlashEvents_FSCommandEvent)
        RaiseEvent FSCommand(sender, e)
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        Playing = Not Playing
        Invalidate()
        RaiseOnFSCommand(Me, New _IShockwaveFlashEvents_FSCommandEvent("FSCommand", If(Playing, "end", "fin")))
    End Sub

    ' Mono focuses a clicked control inside its mouse-down handling and takes the mouse capture on it
    ' afterwards; an Enter handler that closes the form in between would leave it disposed. So Enter
    ' is raised once the current message is done.
    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        BeginInvoke(New MethodInvoker(Sub() MyBase.OnEnter(e)))
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.DrawString(If(Playing, "[playing] ", "") & Movie, Font, Brushes.Black, ClientRectangle)
    End Sub
End Class
