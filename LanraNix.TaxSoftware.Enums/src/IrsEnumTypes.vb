' Declares phone, filing-method and IRS form enums and two box-code lists.
' IrsFormTypeWithRecipientEnum shares IrsFormType's numbering from _1097btc on, so for those forms
' a value converts between the two by cast.
Imports System.ComponentModel
Public Enum PhoneType
    Home
    Mobile
    Fax
    Pager
End Enum

''' <summary>
''' NotSet is -1, so _A takes 0 and a default-initialised value reads as All.
''' </summary>
Public Enum FilingMethodType
    <Description("")> NotSet = -1
    <Description("All")> _A
    <Description("E-File")> _E
    <Description("Paper")> _P
End Enum

''' <summary>
''' NotSet is -1 and None is 0, then each form counts up by one: _1094B is 1 and _1097btc is 6.
''' GetFormName derives names from these member names.
''' </summary>
Public Enum IrsFormType
    NotSet = -1
    None
    <Description("1094-B")> _1094B
    <Description("1094-C")> _1094C
    <Description("1095-B")> _1095B
    <Description("1095-C")> _1095C
    <Description("1096")> _1096
    ''' <summary>
    ''' Has no Description attribute, like _1098c, _1098q, _1099k, _1099qa and _5498qa.
    ''' </summary>
    _1097btc
    <Description("1098")> _1098
    _1098c
    <Description("1098-E")> _1098e
    _1098q
    <Description("1098-T")> _1098t
    <Description("1099-A")> _1099a
    <Description("1099-B")> _1099b
    <Description("1099-C")> _1099c
    <Description("1099-CAP")> _1099cap
    <Description("1099-DIV")> _1099div
    <Description("1099-G")> _1099g
    <Description("1099-INT")> _1099int
    _1099k
    <Description("1099-LTC")> _1099ltc
    <Description("1099-MISC")> _1099misc
    <Description("1099-OID")> _1099oid
    <Description("1099-PATR")> _1099patr
    <Description("1099-Q")> _1099q
    _1099qa
    <Description("1099-R")> _1099r
    <Description("1099-S")> _1099s
    <Description("1099-SA")> _1099sa
    <Description("3921")> _3921
    <Description("3922")> _3922
    <Description("5498")> _5498
    <Description("5498-ESA")> _5498esa
    _5498qa
    <Description("5498-SA")> _5498sa
    <Description("W-2")> _W2
    <Description("W-2C")> _W2c
    <Description("W-2G")> _W2g
    <Description("W-3")> _W3
    <Description("W-3C")> _W3C
    <Description("1041-B")> _1041b
    <Description("1042-S")> _1042s
    <Description("1099-MSA")> _1099msa
    <Description("5498-MSA")> _5498msa
End Enum

Public Enum IrsFormTypeWithRecipientEnum
    NotSet = -1
    NONE
    ''' <summary>
    ''' Set to 6 to match _1097btc in IrsFormType; the following members keep step with that enum
    ''' through _5498msa, so staying aligned requires adding new forms to both at the same position.
    ''' </summary>
    _1097btc = 6
    _1098
    _1098c
    _1098e
    _1098q
    _1098t
    _1099a
    _1099b
    _1099c
    _1099cap
    _1099div
    _1099g
    _1099int
    _1099k
    _1099ltc
    _1099misc
    _1099oid
    _1099patr
    _1099q
    _1099qa
    _1099r
    _1099s
    _1099sa
    _3921
    _3922
    _5498
    _5498esa
    _5498qa
    _5498sa
    _W2
    _W2c
    _W2g
    _W3
    _W3C
    _1041b
    _1042s
    _1099msa
    _5498msa
End Enum

''' <summary>
''' A to F map to 1 to 6, leaving 0 for NotSet.
''' </summary>
Public Enum Form95Box8Code
    <Description("")> NotSet = 0
    <Description("A. Small Business Health Options Program (SHOP)")> A = 1
    <Description("B. Employer-sponsored coverage")> B = 2
    <Description("C. Government-sponsored program")> C = 3
    <Description("D. Individual market insurance")> D = 4
    <Description("E. Multiemployer plan")> E = 5
    <Description("F. Other designated minimum essential coverage")> F = 6
End Enum


Public Enum C1099Box6CodesEnum
    <Description("")> NotSet = 0
    <Description("A")> A = 1
    <Description("B")> B = 2
    <Description("C")> C = 3
    <Description("D")> D = 4
    <Description("E")> E = 5
    <Description("F")> F = 6
    <Description("G")> G = 7
    <Description("H")> H = 8
End Enum
