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

      ''' <summary>
      ''' Asks GetLicenseKey for the hashed, grouped form of its text.
      ''' </summary>
      Public Shared ReadOnly Ht As New LicenseOptions()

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

#Region " Methods "

   ''' <summary>
   ''' Turns a text into this installation's number: the SHA-1 of the text and the machine's name,
   ''' its first sixteen hex digits in four groups of four.
   ''' </summary>
   Public Function GetLicenseKey(ByVal text As String, ByVal options As LicenseOptions) As String
      Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(text & Environment.MachineName)
      Dim hash As Byte() = System.Security.Cryptography.SHA1.Create().ComputeHash(data)
      Dim digits As String = BitConverter.ToString(hash).Replace("-", "").Substring(0, 16)
      Return String.Join("-", {digits.Substring(0, 4), digits.Substring(4, 4), digits.Substring(8, 4), digits.Substring(12, 4)})
   End Function

   Public Sub BuildLogFile()
      mErrorLog = New PG.SerialKeyMaker.Utility.API.classLogging(csERRORLOGFILE)
   End Sub

   ''' <summary>
   ''' What the licence check found: registered only when the licence library accepted the key.
   ''' </summary>
   Public Function GetLicenseInfo() As LicenseInfo
      Dim info As New LicenseInfo()
      info.IsRegistered = mLicense IsNot Nothing AndAlso mLicense.IsValid
      If info.IsRegistered Then
         info.Licensee = mLicense.Licensee
         info.SerialKey = mLicense.SerialKey
         info.DaysRemaining = mLicense.DaysRemaining
      End If
      Return info
   End Function

#End Region

End Class
