' Stand-in for the suite's screen class cls画面: form and viewer sizes for a screen setting.
Namespace cls画面

    Public Class mcls画面
        ''' <summary>0 = 1024 x 768, 1 = 1280 x 1024, 2 = 1920 x 1080.</summary>
        Public Pint画面解像度 As Integer
        ''' <summary>0 = centre of the screen, 1 = top left.</summary>
        Public PintStartPosition As Integer
        Public PintFrmWidth As Integer
        Public PintFrmHeight As Integer
        Public PintVewWidth As Integer
        Public PintVewHeight As Integer

        ''' <summary>Sets the start position and the form and viewer sizes from Pint画面解像度.</summary>
        Public Sub sub画面Check()
            Select Case Pint画面解像度
                Case 1
                    PintFrmWidth = 1280 : PintFrmHeight = 984
                    PintStartPosition = 1
                Case 2
                    PintFrmWidth = 1920 : PintFrmHeight = 1040
                    PintStartPosition = 1
                Case Else
                    PintFrmWidth = 1024 : PintFrmHeight = 740
                    PintStartPosition = 0
            End Select
            PintVewWidth = PintFrmWidth - 16
            PintVewHeight = PintFrmHeight - 40
        End Sub
    End Class

End Namespace
