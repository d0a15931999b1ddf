Namespace CockpitX
Partial Class MainClass
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every numbered myDataDelegate type has the same signature taking one PortData, so any of
    ''' them can wrap the same handler.
    ''' </summary>
    Public Delegate Sub myDataDelegate1(ByVal dData1 As PortData)
    Public Delegate Sub myDataDelegate10(ByVal dData10 As PortData)
    Public Delegate Sub myDataDelegate2(ByVal dData2 As PortData)
    Public Delegate Sub myDataDelegate4(ByVal dData4 As PortData)
    Public Delegate Sub myDataDelegate5(ByVal dData5 As PortData)
    Public Delegate Sub myDataDelegate6(ByVal dData6 As PortData)
    Public Delegate Sub myDataDelegate7(ByVal dData7 As PortData)
    Public Delegate Sub myDataDelegate8(ByVal dData8 As PortData)
    Public Delegate Sub myDataDelegate9(ByVal dData9 As PortData)
    Public Delegate Sub mydataDelegate3(ByVal dData3 As PortData)
    ''' <summary>
    ''' Both of these take a gridSetup rather than a PortData, so they cannot wrap the PortData
    ''' handlers above.
    ''' </summary>
    Public Delegate Sub mydle(ByVal da As gridSetup)
    Public Delegate Sub mydle2(ByVal da2 As gridSetup)
End Class
End Namespace
