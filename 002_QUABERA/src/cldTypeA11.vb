' Moves one inspection item between its form controls and the A11 record on an Inspection. Save
' builds a fresh record from the selected options and text boxes, keeps any photos from the
' previous record, and replaces it. Read reverses this, selecting the controls that match the
' stored codes.
Option Explicit On
Imports System.Windows.Forms

Public Class cldTypeA11
    Inherits cldBase

    Public Sub New()
        MyBase.New(clsConst.InputType.A, "【１１】 内壁(雨水)")
        InitializeComponent()
        AddEvent()
    End Sub
    ''' <summary>
    ''' データの保存
    ''' </summary>
    ''' <param name="pData">データ</param>
    ''' <remarks></remarks>
    Public Overrides Sub Save(ByVal pData As Inspection)

        ' Every save replaces the whole record, so any field not set here is lost except Photos.
        Dim wO As New QUABERA.A11
        ' Select Case True takes the first checked button, giving 1 to 4, or 0 when none is
        ' checked.
        Select Case True
            Case Result1.Checked : wO.Result = 1
            Case Result2.Checked : wO.Result = 2
            Case Result3.Checked : wO.Result = 3
            Case Result4.Checked : wO.Result = 4
            Case Else : wO.Result = 0
        End Select

        Select Case True
            Case Check1_1.Checked : wO.Check1 = 1
            ' The Check1_a text is saved only with the second option.
            Case Check1_2.Checked : wO.Check1 = 2 : wO.Check1_a = Check1_a.Text
            Case Else : wO.Check1 = 0
        End Select
        If Not pData.A11 Is Nothing Then
            wO.Photos = pData.A11.Photos
        End If
        wO.Bikou = Bikou.Text

        pData.A11 = wO
    End Sub
    ''' <summary>
    ''' データの読込
    ''' </summary>
    ''' <param name="pData">データ</param>
    ''' <remarks></remarks>
    Public Overrides Sub Read(ByVal pData As Inspection)
        ' A missing inspection or record leaves the controls unchanged.
        If pData Is Nothing OrElse pData.A11 Is Nothing Then Return

        Dim wO As A11 = pData.A11
        Select Case wO.Result
            Case 1 : Result1.Checked = True
            Case 2 : Result2.Checked = True
            Case 3 : Result3.Checked = True
            Case 4 : Result4.Checked = True
            ' An unknown code, including 0 saved when nothing was selected, loads with no option
            ' selected, so saving again stores 0.
            Case Else : Result1.Checked = False : Result2.Checked = False : Result3.Checked = False : Result4.Checked = False
        End Select

        ' Unlike Result, an unknown Check1 code such as 0 leaves the buttons as they were.
        Select Case wO.Check1
            Case 1 : Check1_1.Checked = True
            Case 2 : Check1_2.Checked = True : Check1_a.Text = wO.Check1_a
            Case Else
        End Select

        Bikou.Text = wO.Bikou

    End Sub
End Class
