Partial Class Form4_84
    Inherits System.Windows.Forms.Form

#Region "Windows 콘텍스트 디자이너 생성 코드 "

#End Region

End Class
