' Stands in for ucGiftCouponList of the maker's RiverControl library (not served anywhere), written
' from its callers in src/. The list shows the maker's gift-coupon service, which cannot be had:
' this is a plain stand-in that keeps the project and user keys the program gives it and shows
' an empty area.
Namespace RiverControl
    Public Class ucGiftCouponList
        Inherits UserControl

        Public Property intProjectKey As Integer

        Public Property intUserKey As Integer
    End Class
End Namespace
