Imports System
Imports System.Reflection

''' <summary>
''' Splash form whose labels are filled from the executing assembly's metadata attributes and
''' version during Load; it holds no other state.
''' </summary>
Public Class Splash

    ''' <summary>
    ''' InitializeComponent creates the labels, so it must run before Load writes to them.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The designer texts are placeholders. Every label is replaced here from the assembly that
    ''' contains this form.
    ''' </summary>
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '会社名を取得する。
        Dim oAttributeCpn As AssemblyCompanyAttribute = Attribute.GetCustomAttribute( _
                                                            Assembly.GetExecutingAssembly(), _
                                                            GetType(AssemblyCompanyAttribute))
        Me.lblCompany.Text = oAttributeCpn.Company

        '製品名を取得する。
        Dim oAttributeProduct As AssemblyProductAttribute = Attribute.GetCustomAttribute( _
                                                                Assembly.GetExecutingAssembly(), _
                                                                GetType(AssemblyProductAttribute))
        Me.lblProduct.Text = oAttributeProduct.Product

        Dim oAttributeDescription As AssemblyDescriptionAttribute = Attribute.GetCustomAttribute( _
                                                                Assembly.GetExecutingAssembly(), _
                                                                GetType(AssemblyDescriptionAttribute))
        Me.lblDescription.Text = oAttributeDescription.Description

        'バージョン
        Dim oAssembly As Assembly = Assembly.GetExecutingAssembly()
        ' This is the assembly identity version, taken from AssemblyVersionAttribute and not from
        ' the file version.
        Dim ver As Version = oAssembly.GetName().Version
        Me.lblVer.Text = "Ver" & ver.Major & "." & ver.Minor & "." & ver.Build & "." & ver.Revision

        '著作権
        Dim oAttributeCpr As AssemblyCopyrightAttribute = Attribute.GetCustomAttribute( _
                                                                Assembly.GetExecutingAssembly(), _
                                                                GetType(AssemblyCopyrightAttribute))
        Me.lblCopyright.Text = oAttributeCpr.Copyright

    End Sub
End Class
