''' <summary>
''' Totals of the NF-e (group ICMSTot of total.vb), in the layout's order. Amounts are Decimal; text
''' such as the quote's total converts under the current culture.
''' </summary>
Public Class ICMSTot
    Public Property vBC As Decimal
    Public Property vICMS As Decimal
    Public Property vICMSDeson As Decimal
    Public Property vFCPUFDest As Decimal
    Public Property vICMSUFDest As Decimal
    Public Property vICMSUFRemet As Decimal
    Public Property vFCP As Decimal
    Public Property vBCST As Decimal
    Public Property vST As Decimal
    Public Property vFCPST As Decimal
    Public Property vFCPSTRet As Decimal
    Public Property vProd As Decimal
    Public Property vFrete As Decimal
    Public Property vSeg As Decimal
    Public Property vDesc As Decimal
    Public Property vII As Decimal
    Public Property vIPI As Decimal
    Public Property vIPIDevol As Decimal
    Public Property vPIS As Decimal
    Public Property vCOFINS As Decimal
    Public Property vOutro As Decimal
    Public Property vNF As Decimal
End Class

''' <summary>
''' Service (ISSQN) totals of total.vb. No screen fills them, so the group holds no values.
''' </summary>
Public Class ISSQNtot
End Class

''' <summary>
''' Withheld-tax totals of total.vb. No screen fills them, so the group holds no values.
''' </summary>
Public Class retTrib
End Class
