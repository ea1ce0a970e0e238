' Declares code lists for payer, employer, W-2 box 12, W-2G box 3 and 99Q/99B choices. Each puts
' NotSet at 0, so a default value means nothing chosen, and carries Description text for display.
Imports System.ComponentModel

''' <summary>
''' Values are explicit and unrelated to the form numbers in the text; for example, Annual_944 is 3.
''' </summary>
Public Enum KindOfPayerEnum
    <Description("")> NotSet = 0
    <Description("941 (Regular)")> Regular_941 = 1
    <Description("943 (Agricultural)")> Agricultural_943 = 2
    <Description("944 (Annual)")> Annual_944 = 3
    <Description("Military")> Military = 4
    <Description("Railroad (CT-1)")> Railroad_CT1 = 5
    <Description("Medicare Govt. Emp.")> MedicareGovEmp = 6
    <Description("Household Employer")> HouseholdEmployer = 7

End Enum

Public Enum KindOfEmployerEnum
    <Description("")> NotSet = 0
    <Description("None Apply")> NoneApply = 1
    <Description("501c non-govt.")> NonGovt_501c = 2
    <Description("State/local 501c")> StateOrLocal_501c = 3
    <Description("State/local non-501c")> StateOrLocal_Non501c = 4
    <Description("Federal govt.")> FederalGovt = 5

End Enum


''' <summary>
''' Values are positions in this list, not letter positions: J is 9 because only listed letters are
''' counted, and AA follows Z at 23.
''' </summary>
Public Enum W2Box12CodesEnum
    <Description("")> NotSet = 0
    <Description("A")> A = 1
    <Description("B")> B = 2
    <Description("C")> C = 3
    <Description("D")> D = 4
    <Description("E")> E = 5
    <Description("F")> F = 6
    <Description("G")> G = 7
    <Description("H")> H = 8
    <Description("J")> J = 9
    <Description("K")> K = 10

    <Description("L")> L = 11
    <Description("M")> M = 12
    <Description("N")> N = 13
    <Description("P")> P = 14
    <Description("Q")> Q = 15
    <Description("R")> R = 16
    <Description("S")> S = 17
    <Description("T")> T = 18
    <Description("V")> V = 19
    <Description("W")> W = 20
    <Description("Y")> Y = 21
    <Description("Z")> Z = 22
    <Description("AA")> AA = 23
    <Description("BB")> BB = 24
    <Description("DD")> DD = 25
    <Description("EE")> EE = 26
    <Description("FF")> FF = 27
    <Description("GG")> GG = 28
    <Description("HH")> HH = 29

End Enum

''' <summary>
''' Each value equals the number that opens its description; for example, Keno is 7 with text 7 -
''' Keno.
''' </summary>
Public Enum W2GBox3CodesEnum
    <Description("")> NotSet = 0
    <Description("1 - Horse racing")> Horse = 1
    <Description("2 - Dog racing")> Dog = 2
    <Description("3 - Jai-Alai")> Jai = 3
    <Description("4 - Sweepstakes")> Sweepstakes = 4
    <Description("5 - Wagering Pools")> Wagering = 5
    <Description("6 - Lotteries")> Lotteries = 6
    <Description("7 - Keno")> Keno = 7
    <Description("8 - Bingo")> Bingo = 8
    <Description("9 - Slot machines")> Slot = 9
    <Description("10 - Poker Tournaments")> Poker = 10
    <Description("11 - Other winnings")> Other = 11


End Enum

''' <summary>
''' Leading underscores let names begin with digits, and each member's value equals its digit.
''' </summary>
Public Enum _99QCodesEnum
    <Description("")> NotSet = 0
    <Description("1")> _1 = 1
    <Description("2")> _2 = 2
    <Description("3")> _3 = 3
    <Description("4")> _4 = 4
    <Description("5")> _5 = 5
    <Description("6")> _6 = 6
End Enum

''' <summary>
''' Values count the listed letters in order, so D is 3 and X is 5.
''' </summary>
Public Enum _99BCodesEnum
    <Description("")> NotSet = 0
    <Description("A")> A = 1
    <Description("B")> B = 2
    <Description("D")> D = 3
    <Description("E")> E = 4
    <Description("X")> X = 5

End Enum
