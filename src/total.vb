Imports System.Xml.Serialization
Public Class total
    ''' <summary>
    ''' Each totals group is a separate object, set independently of the others.
    ''' </summary>
    Public Property IcmsTot As ICMSTot

    Public Property ISSQNTot As ISSQNtot

    Public Property RetTrib As retTrib

End Class
