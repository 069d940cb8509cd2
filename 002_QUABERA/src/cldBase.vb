''' <summary>
''' 部位毎の入力画面の基底クラス（枠なしのフォームとしてメイン画面に埋め込まれる）
''' </summary>
Public Class cldBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 入力項目が変更されたとき（AddEvent で登録した項目）
    ''' </summary>
    Public Event InputChanged As EventHandler

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="pType">物件タイプ</param>
    ''' <param name="pTitle">部位名</param>
    Public Sub New(ByVal pType As clsConst.InputType, ByVal pTitle As String)
        MyBase.New()
        ' pTitle becomes the form's Text; frmMain keys and lists the screens by its own label, not
        ' by this text.
        Me.Text = pTitle
    End Sub

    ''' <summary>
    ''' 各入力項目（ラジオボタン・チェックボックス・テキストボックス）に変更イベントを登録する
    ''' </summary>
    Protected Sub AddEvent()
        ' Subclasses must call this once their controls exist; controls added afterwards raise no
        ' InputChanged, and a second call hooks each control twice.
        Call AddEvent(Me)
    End Sub

    Private Sub AddEvent(ByVal pParent As Control)
        For Each c As Control In pParent.Controls
            If TypeOf c Is RadioButton Then
                AddHandler CType(c, RadioButton).CheckedChanged, AddressOf Input_Changed
            ElseIf TypeOf c Is CheckBox Then
                AddHandler CType(c, CheckBox).CheckedChanged, AddressOf Input_Changed
            ElseIf TypeOf c Is TextBoxBase Then
                AddHandler c.TextChanged, AddressOf Input_Changed
            End If
            ' Recursing into every child reaches inputs inside panels and group boxes too.
            Call AddEvent(c)
        Next
    End Sub

    Private Sub Input_Changed(ByVal sender As Object, ByVal e As EventArgs)
        ' The sender becomes the screen, not the control, so listeners learn only that some input
        ' on this screen changed; filling controls in Read raises it as well.
        RaiseEvent InputChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 画面の情報をデータオブジェクトに格納する
    ''' </summary>
    Public Overridable Sub Save(ByVal pData As Inspection)
    End Sub

    ''' <summary>
    ''' データオブジェクトの情報を画面に表示する
    ''' </summary>
    Public Overridable Sub Read(ByVal pData As Inspection)
    End Sub

End Class
