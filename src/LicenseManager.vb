Partial Public NotInheritable Class LicenseManager

#Region " Class Fields "

   Private mErrorLog As PG.SerialKeyMaker.Utility.API.classLogging
   Private Const csERRORLOGFILE As String = "c:\log\test.log"
   Private csLICENSEKEY As String = Placeholder.DecodeText("PqNKN^L[~]" & ChrW(10) & "Nru]TXKO~YQq[P" & ChrW(14) & "[yplGfl^HMiGU" & ChrW(7) & "Pif" & ChrW(2))
   Private strLicensor As String = Placeholder.DecodeText("rFoMVI" & ChrW(127) & "o^LLHPM[" & ChrW(30) & ChrW(27) & ChrW(27))
   Private strProduct As String = Placeholder.DecodeText("r{" & ChrW(10))
   Private intCodeSpaces As Integer = 2
   Private strCodeHyphen As String = Placeholder.DecodeText("")
   Private intCodeMaxLen As Integer = 256
   Private mLicense As PG.SerialKeyMaker.Utility.API.classLicense

#End Region

#Region " Nested Types "

   Partial Public NotInheritable Class LicenseOptions

      Public Sub New()
         MyBase.New()
      End Sub

   End Class

   Public Structure LicenseInfo
      Public Licensee As String
      Public IsRegistered As Boolean
      Public SerialKey As String
      Public DaysRemaining As Integer
   End Structure

#End Region

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
      Me.BuildLogFile()
      mLicense = PG.SerialKeyMaker.Utility.API.classUtil.GetLicense(Me.GetLicenseKey(csLICENSEKEY, LicenseOptions.Ht), mErrorLog)
   End Sub

#End Region

End Class
