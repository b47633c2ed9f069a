'*******************************************************************************
'*  Stand-in for the company's screen helper class (cls画面); the program only  *
'*  creates it.                                                                 *
'*******************************************************************************
Namespace cls画面

    Public Class mcls画面
    End Class

End Namespace
