Partial Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Name and version are those of the program's own assembly.
        Dim AssemblyName As System.Reflection.AssemblyName = System.Reflection.Assembly.GetExecutingAssembly().GetName()
        lblTitle.Text = AssemblyName.Name
        lblVersion.Text = "Version " & AssemblyName.Version.ToString()

    End Sub

End Class
