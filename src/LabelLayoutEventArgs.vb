Partial Public NotInheritable Class LabelLayoutEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mUserLabelWidth As Decimal
   Private mUserLabelHeight As Decimal
   Private mUserHGap As Decimal
   Private mUserVGap As Decimal
   Private mUserLabelCount As Integer
   Private mUserColumnCount As Integer
   Private mPageWidth As Decimal
   Private mPageHeight As Decimal
   Private mLeftMargin As Decimal
   Private mTopMargin As Decimal
   Private mBottomMargin As Decimal

#End Region

#Region " Constructors & Finalizers "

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
      Me.UserLabelCount = UserLabelCount
      Me.UserLabelHeight = UserLabelHeight
      Me.UserLabelWidth = UserLabelWidth
      Me.UserHGap = UserHGap
      Me.UserVGap = UserVGap
      Me.UserColumnCount = UserColumnCount
      Me.PageWidth = NewPageWidth
      Me.PageHeight = NewPageHeight
      Me.LeftMargin = NewLeftMargin
      Me.TopMargin = NewTopMargin
      Me.BottomMargin = NewBottomMargin
   End Sub

#End Region

End Class
