' Carries a label sheet layout to event handlers: the width and height of one label, the
' horizontal and vertical gaps, the label and column counts, and the page size with its top,
' bottom and left margins. The constructor copies every argument into its matching property.
' Nothing derives or checks a value, so zero or negative sizes and counts pass through unchanged.
Partial Public NotInheritable Class LabelLayoutEventArgs : Inherits EventArgs

#Region " Class Fields "

   ''' <summary>
   ''' Lengths in this class are Decimal and share whatever unit the caller uses, since no
   ''' conversion is done anywhere here.
   ''' </summary>
   Private mUserLabelWidth As Decimal
   Private mUserLabelHeight As Decimal
   ''' <summary>
   ''' Horizontal and vertical gaps between neighbouring labels, stored exactly as passed.
   ''' </summary>
   Private mUserHGap As Decimal
   Private mUserVGap As Decimal
   ''' <summary>
   ''' The two counts are Integer while every length is Decimal, so mixing them in arithmetic widens
   ''' the count to Decimal.
   ''' </summary>
   Private mUserLabelCount As Integer
   Private mUserColumnCount As Integer
   Private mPageWidth As Decimal
   Private mPageHeight As Decimal
   Private mLeftMargin As Decimal
   Private mTopMargin As Decimal
   Private mBottomMargin As Decimal

#End Region

#Region " Constructors & Finalizers "

   ''' <summary>
   ''' The parameters run top, bottom and then left margin, while the fields list left first. All
   ''' three are Decimal, so a caller who swaps them still compiles and gets the wrong layout.
   ''' </summary>
   Public Sub New(ByVal UserLabelWidth As Decimal, _
                  ByVal UserLabelHeight As Decimal, _
                  ByVal UserHGap As Decimal, _
                  ByVal UserVGap As Decimal, _
                  ByVal UserLabelCount As Integer, _
                  ByVal UserColumnCount As Integer, _
                  ByVal NewPageWidth As Decimal, _
                  ByVal NewPageHeight As Decimal, _
                  ByVal NewTopMargin As Decimal, _
                  ByVal NewBottomMargin As Decimal, _
                  ByVal NewLeftMargin As Decimal)

      MyBase.New()
      ' Each assignment goes through a property setter rather than its field, so any check later
      ' added to a setter also applies at construction.
      Me.UserLabelCount = UserLabelCount
      Me.UserLabelHeight = UserLabelHeight
      Me.UserLabelWidth = UserLabelWidth
      Me.UserHGap = UserHGap
      Me.UserVGap = UserVGap
      Me.UserColumnCount = UserColumnCount
      ' Page size and margins arrive in New-prefixed parameters but land in the same-named
      ' properties; for example, NewPageWidth goes to PageWidth.
      Me.PageWidth = NewPageWidth
      Me.PageHeight = NewPageHeight
      Me.LeftMargin = NewLeftMargin
      Me.TopMargin = NewTopMargin
      Me.BottomMargin = NewBottomMargin
   End Sub

#End Region

#Region " Properties "

   Public Property UserLabelWidth() As Decimal
      Get
         Return mUserLabelWidth
      End Get
      Set(ByVal value As Decimal)
         mUserLabelWidth = value
      End Set
   End Property

   Public Property UserLabelHeight() As Decimal
      Get
         Return mUserLabelHeight
      End Get
      Set(ByVal value As Decimal)
         mUserLabelHeight = value
      End Set
   End Property

   Public Property UserHGap() As Decimal
      Get
         Return mUserHGap
      End Get
      Set(ByVal value As Decimal)
         mUserHGap = value
      End Set
   End Property

   Public Property UserVGap() As Decimal
      Get
         Return mUserVGap
      End Get
      Set(ByVal value As Decimal)
         mUserVGap = value
      End Set
   End Property

   Public Property UserLabelCount() As Integer
      Get
         Return mUserLabelCount
      End Get
      Set(ByVal value As Integer)
         mUserLabelCount = value
      End Set
   End Property

   Public Property UserColumnCount() As Integer
      Get
         Return mUserColumnCount
      End Get
      Set(ByVal value As Integer)
         mUserColumnCount = value
      End Set
   End Property

   Public Property PageWidth() As Decimal
      Get
         Return mPageWidth
      End Get
      Set(ByVal value As Decimal)
         mPageWidth = value
      End Set
   End Property

   Public Property PageHeight() As Decimal
      Get
         Return mPageHeight
      End Get
      Set(ByVal value As Decimal)
         mPageHeight = value
      End Set
   End Property

   Public Property LeftMargin() As Decimal
      Get
         Return mLeftMargin
      End Get
      Set(ByVal value As Decimal)
         mLeftMargin = value
      End Set
   End Property

   Public Property TopMargin() As Decimal
      Get
         Return mTopMargin
      End Get
      Set(ByVal value As Decimal)
         mTopMargin = value
      End Set
   End Property

   Public Property BottomMargin() As Decimal
      Get
         Return mBottomMargin
      End Get
      Set(ByVal value As Decimal)
         mBottomMargin = value
      End Set
   End Property

#End Region

End Class
