' Carries a message text and two switches to event handlers: whether to send the text as email and
' whether to grab the screen. The constructor stamps the text with a key for this machine before
' storing it.
Partial Public NotInheritable Class EmailRequestEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mText As String
   Private mSendAsEmail As Boolean
   Private mGrabScreen As Boolean

#End Region

#Region " Constructors & Finalizers "

   Public Sub New(ByVal NewText As String, _
                  ByVal SendAsEmail As Boolean, _
                  ByVal GrabScreen As Boolean)
      MyBase.New()
      Me.SendAsEmail = True
      Me.GrabScreen = True
      Dim licenseText As String = My.Settings.License
      ' Constructing LicenseManager also builds its error log object and queries the licence
      ' library, so each new instance of this class repeats that work.
      Dim manager As New LicenseManager()
      ' Text is built from four parts: a decoded prefix, the key GetLicenseKey derives from the
      ' stored licence setting and this machine's name (four hyphen-joined groups of four hex
      ' digits), a decoded separator, and then NewText.
      Me.Text = Placeholder.DecodeText("vQLK^SS^KVPQ" & ChrW(31) & "qJR]ZM" & ChrW(31)) & manager.GetLicenseKey(licenseText, LicenseManager.LicenseOptions.Ht) & Placeholder.DecodeText("25" & ChrW(31)) & NewText
      ' These assignments replace the True values set above, so handlers see the caller's flags.
      Me.SendAsEmail = SendAsEmail
      Me.GrabScreen = GrabScreen
   End Sub

#End Region

#Region " Properties "

   Public Property Text() As String
      Get
         Return mText
      End Get
      Set(ByVal value As String)
         mText = value
      End Set
   End Property

   Public Property SendAsEmail() As Boolean
      Get
         Return mSendAsEmail
      End Get
      Set(ByVal value As Boolean)
         mSendAsEmail = value
      End Set
   End Property

   Public Property GrabScreen() As Boolean
      Get
         Return mGrabScreen
      End Get
      Set(ByVal value As Boolean)
         mGrabScreen = value
      End Set
   End Property

#End Region

End Class
