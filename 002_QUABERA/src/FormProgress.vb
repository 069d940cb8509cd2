''' <summary>
''' Progress dialog for a copy: callers set the bar's range, position and source/destination labels,
''' and poll IsStop, which the Stop button sets and nothing resets.
''' </summary>
Public Class FormProgress
    Private StopFlag As Boolean = False
    Public Sub SetMax(max As Integer)
        ProgressCopy.Maximum = max
    End Sub

    Public Sub SetPos(pos As Integer)
        ' Call SetMax first, because the progress bar rejects a value outside its range.
        ProgressCopy.Value = pos
    End Sub

    Public Sub SetMessage(src As String, dst As String)
        LabelSrc.Text = src
        LabelDst.Text = dst
    End Sub


    Private Sub ButtonStop_Click(sender As Object, e As EventArgs) Handles ButtonStop.Click
        StopFlag = True
    End Sub

    Public ReadOnly Property IsStop As Boolean
        Get
            Return StopFlag
        End Get
    End Property

    Private Sub FormProgress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centers on the owner, so the form must be shown with an owner.
        Me.Location = New Point(CInt(Me.Owner.Location.X + (Me.Owner.Width - Me.Width) / 2),
                                CInt(Me.Owner.Location.Y + (Me.Owner.Height - Me.Height) / 2))

    End Sub
End Class
