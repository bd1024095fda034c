Public Class ctrlLogo
    Inherits TelbeNexBaseForm
  
    Public Sub New()

        ' This class constructor calls Designer-generated sub named
        ' InitializeComponent(), which is required by the Windows Form Designer.
        InitializeComponent()

   
      
    End Sub


    Public Overrides Sub RefreshBinding()
        ' With no customer logo the designer image stays.
        If ModuleData.MyLoadedCustomer.Logo IsNot Nothing Then
            Me.imgLogo.Image = Utility.BytesToImg(ModuleData.MyLoadedCustomer.Logo)
        End If
        ' The box keeps its designer size and stretches the image, so the control matches that
        ' size.
        Me.Size = Me.imgLogo.Size
    End Sub

    Private Sub ctrlLogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HasProjectBindings = True
        Me.RefreshBinding()
    End Sub
 
End Class
