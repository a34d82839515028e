''' <summary>
''' ICMS do item (grupo N): exactly one of the groups is set, by CST (regime normal) or CSOSN
''' (Simples Nacional). Groups left Nothing are not written.
''' </summary>
Public Class ICMS
    ''' <summary>
    ''' The groups ICMS00 to ICMS90 carry a CST property. The ICMSSN groups carry CSOSN in its
    ''' place.
    ''' </summary>
    Public Property ICMS00 As ICMS00
    Public Property ICMS10 As ICMS10
    Public Property ICMS20 As ICMS20
    Public Property ICMS30 As ICMS30
    Public Property ICMS40 As ICMS40
    Public Property ICMS51 As ICMS51
    Public Property ICMS60 As ICMS60
    Public Property ICMS70 As ICMS70
    Public Property ICMS90 As ICMS90
    ''' <summary>
    ''' From here on each group has CSOSN instead of CST. Only ICMSSN101 and ICMSSN201 carry the
    ''' credit pair pCredSN and vCredICMSSN.
    ''' </summary>
    Public Property ICMSSN101 As ICMSSN101
    Public Property ICMSSN102 As ICMSSN102
    Public Property ICMSSN201 As ICMSSN201
    Public Property ICMSSN202 As ICMSSN202
    Public Property ICMSSN500 As ICMSSN500
    Public Property ICMSSN900 As ICMSSN900
End Class

''' <summary>
''' No property derives vICMS from vBC and pICMS, so the caller sets all three and must keep them
''' consistent.
''' </summary>
Public Class ICMS00
    Public Property orig As String
    Public Property CST As String
    Public Property modBC As String
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
End Class

''' <summary>
''' ICMS10 is the ICMS00 set plus the substitution block modBCST, vBCST, pICMSST and vICMSST.
''' </summary>
Public Class ICMS10
    Public Property orig As String
    Public Property CST As String
    Public Property modBC As String
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
    Public Property modBCST As String
    Public Property vBCST As Decimal
    Public Property pICMSST As Decimal
    Public Property vICMSST As Decimal
End Class

''' <summary>
''' Declaration order becomes element order when serialised, so pRedBC must stay between modBC and
''' vBC.
''' </summary>
Public Class ICMS20
    Public Property orig As String
    Public Property CST As String
    Public Property modBC As String
    Public Property pRedBC As Decimal
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
End Class

''' <summary>
''' ICMS30 has only the substitution block and no own base, rate or value.
''' </summary>
Public Class ICMS30
    Public Property orig As String
    Public Property CST As String
    Public Property modBCST As String
    Public Property vBCST As Decimal
    Public Property pICMSST As Decimal
    Public Property vICMSST As Decimal
End Class

''' <summary>
''' ICMS40 and ICMS60 carry only orig and CST, so no amounts are written for them.
''' </summary>
Public Class ICMS40
    Public Property orig As String
    Public Property CST As String
End Class

''' <summary>
''' ICMS51 has the same fields as ICMS00.
''' </summary>
Public Class ICMS51
    Public Property orig As String
    Public Property CST As String
    Public Property modBC As String
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
End Class

Public Class ICMS60
    Public Property orig As String
    Public Property CST As String
End Class

''' <summary>
''' ICMS70 is ICMS20, with pRedBC, plus the substitution block.
''' </summary>
Public Class ICMS70
    Public Property orig As String
    Public Property CST As String
    Public Property modBC As String
    Public Property pRedBC As Decimal
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
    Public Property modBCST As String
    Public Property vBCST As Decimal
    Public Property pICMSST As Decimal
    Public Property vICMSST As Decimal
End Class

''' <summary>
''' ICMS90 has the ICMS10 fields and no pRedBC.
''' </summary>
Public Class ICMS90
    Public Property orig As String
    Public Property CST As String
    Public Property modBC As String
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
    Public Property modBCST As String
    Public Property vBCST As Decimal
    Public Property pICMSST As Decimal
    Public Property vICMSST As Decimal
End Class

Public Class ICMSSN101
    Public Property orig As String
    Public Property CSOSN As String
    Public Property pCredSN As Decimal
    Public Property vCredICMSSN As Decimal
End Class

''' <summary>
''' ICMSSN102 and ICMSSN500 carry only orig and CSOSN.
''' </summary>
Public Class ICMSSN102
    Public Property orig As String
    Public Property CSOSN As String
End Class

''' <summary>
''' ICMSSN201 is the ICMSSN202 substitution block followed by the credit pair.
''' </summary>
Public Class ICMSSN201
    Public Property orig As String
    Public Property CSOSN As String
    Public Property modBCST As String
    Public Property vBCST As Decimal
    Public Property pICMSST As Decimal
    Public Property vICMSST As Decimal
    Public Property pCredSN As Decimal
    Public Property vCredICMSSN As Decimal
End Class

Public Class ICMSSN202
    Public Property orig As String
    Public Property CSOSN As String
    Public Property modBCST As String
    Public Property vBCST As Decimal
    Public Property pICMSST As Decimal
    Public Property vICMSST As Decimal
End Class

Public Class ICMSSN500
    Public Property orig As String
    Public Property CSOSN As String
End Class
