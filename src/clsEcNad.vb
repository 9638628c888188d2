''' <summary>
''' The national annexes (NAD) that the program computes with.
''' </summary>
Public Enum enumEcNad
    eStd
    eSweden_EKS10
    eSweden_EKS11
    eSweden_EKS12
    eNorway
End Enum

Public Class clsEcNad
    ''' <summary>The annex in use.</summary>
    Public Shared Nad As enumEcNad

    Public Shared Function NAdesc() As String
        Select Case Nad
            Case enumEcNad.eSweden_EKS10 : Return "Svensk nationell bilaga, EKS 10"
            Case enumEcNad.eSweden_EKS11 : Return "Svensk nationell bilaga, EKS 11"
            Case enumEcNad.eSweden_EKS12 : Return "Svensk nationell bilaga, EKS 12"
            Case enumEcNad.eNorway : Return "Norsk nasjonalt tillegg"
            Case Else : Return "Eurocode utan nationell bilaga"
        End Select

    End Function
End Class
