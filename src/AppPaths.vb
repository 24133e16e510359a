''' <summary>
''' Holds a data folder, built from PathSource's base path plus a decoded suffix, and a decoded file
''' type.
''' </summary>
Public NotInheritable Class AppPaths

#Region " Class Fields "

   Private mDataFolder As String = PathSource.GetBasePath(PathSource.Token) & Placeholder.DecodeText("czMMPML")
   Private mFileType As String = Placeholder.DecodeText("UOX")

#End Region

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
   End Sub

#End Region

End Class
