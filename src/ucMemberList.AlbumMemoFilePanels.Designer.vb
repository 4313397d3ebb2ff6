Partial Class ucMemberList
    Inherits uc00UserControl

    Public WithEvents Label20 As Label
    Public WithEvents Panel19 As Panel
    Public WithEvents Panel20 As Panel
    Public WithEvents Label21 As Label
    Public WithEvents btnAlbumMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnAlbumMemberPhotoAdd As RiverControl.RiverButtonTop
    Public WithEvents btnAlbumRefresh As RiverControl.RiverButtonTop
    Public WithEvents Panel21 As Panel
    Public WithEvents Panel22 As Panel
    Public WithEvents Label22 As Label
    Public WithEvents btnMemoMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnMemoPrint As RiverControl.RiverButtonTop
    Public WithEvents btnMemoSms As RiverControl.RiverButtonTop
    Public WithEvents btnMemoRefresh As RiverControl.RiverButtonTop
    Public WithEvents btnMemoModify As RiverControl.RiverButtonTop
    Public WithEvents Label23 As Label
    Public WithEvents btnMemoExcel As RiverControl.RiverButtonTop
    Public WithEvents Panel23 As Panel
    Public WithEvents Panel24 As Panel
    Public WithEvents btnFileRemove As RiverControl.RiverButtonTop
    Public WithEvents btnFileDownload As RiverControl.RiverButtonTop
    Public WithEvents Label24 As Label
End Class
