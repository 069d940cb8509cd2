''' <summary>
''' 物件データ（SAVE.xml に XmlSerializer で保存される）
''' </summary>
Public Class Inspection
    ''' <summary>
    ''' Info.Construction decides which set of screens frmMain builds, and Info.TatemonoName starts
    ''' the report file name in clsExcel.
    ''' </summary>
    Public Info As New InspectionInfo '基本情報
    'タイプＡ
    Public A01 As New A01
    ''' <summary>
    ''' Like every section field here, this is created by New, so a new Inspection has no null
    ''' section, and XmlSerializer writes both the type A and type B groups to SAVE.xml whatever the
    ''' construction type.
    ''' </summary>
    Public A02 As New A02
    Public A03 As New A03
    Public A04_1 As New A04_1
    Public A04_2 As New A04_2
    Public A05 As New A05
    Public A06 As New A06
    Public A07 As New A07
    Public A08 As New A08
    Public A09 As New A09
    Public A10 As New A10
    Public A11 As New A11
    Public A12 As New A12
    Public A13 As New A13
    Public A14 As New A14
    Public A16 As New A16
    Public A17 As New A17
    'タイプＢ
    Public B01 As New B01
    Public B02 As New B02
    Public B03 As New B03
    Public B04 As New B04
    Public B05 As New B05
    Public B06 As New B06
    Public B07 As New B07
    Public B08 As New B08
    Public B09 As New B09
    Public B10 As New B10
    Public B11 As New B11
    Public B12 As New B12
    Public B13 As New B13
    Public B14 As New B14
    Public B15 As New B15
    Public B16 As New B16
    Public B17 As New B17
    Public B18 As New B18
    Public B19 As New B19
    Public B20 As New B20
    Public B22 As New B22
    Public B23 As New B23
    Public B24 As New B24
End Class
