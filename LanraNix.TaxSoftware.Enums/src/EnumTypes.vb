' Declares enums for identification, entity, state, permission and update-source choices. Members
' without explicit values take the previous value plus one, so reordering or inserting members
' changes the numbers they store.
Imports System.ComponentModel
''' <summary>
''' Ssn is 0, so an unset field of this type reads as Ssn; likewise Company in BusinessEntityType.
''' </summary>
Public Enum TaxIdentificationType
    Ssn
    TaxId

End Enum


Public Enum BusinessEntityType
    Company
    Person
End Enum

Public Enum UsaStateEnum
    ''' <summary>
    ''' NotSet is -1, so AL takes 0 and a default-initialised value reads as AL, not NotSet; the
    ''' Description text holds the full name for display.
    ''' </summary>
    <Description("")> NotSet = -1
    <Description("Alabama")> AL
    <Description("Alaska")> AK
    <Description("Arkansas")> AR
    ''' <summary>
    ''' Brackets let keywords such as AS, IN, ME and OR serve as member names.
    ''' </summary>
    <Description("American Samoa")> [AS]
    <Description("Arizona")> AZ
    <Description("California")> CA
    <Description("Colorado")> CO
    <Description("Connecticut")> CT
    <Description("District of Columbia")> DC
    <Description("Delaware")> DE
    <Description("Florida")> FL
    <Description("Georgia")> GA
    <Description("Guam")> GU
    <Description("Hawaii")> HI
    <Description("Iowa")> IA
    <Description("Idaho")> ID
    <Description("Illinois")> IL
    <Description("Indiana")> [IN]
    <Description("Kansas")> KS
    <Description("Kentucky")> KY
    <Description("Louisiana")> LA
    <Description("Massachusetts")> MA
    <Description("Maryland")> MD
    <Description("Maine")> [ME]
    <Description("Michigan")> MI
    <Description("Minnesota")> MN
    <Description("Missouri")> MO
    <Description("Nothern Mariana Islands")> MP
    <Description("Mississippi")> MS
    <Description("Montana")> MT
    <Description("North Carolina")> NC
    <Description("North Dakota")> ND
    <Description("Nebraska")> NE
    <Description("New Hampshire")> NH
    <Description("New Jersey")> NJ
    <Description("New Mexico")> NM
    <Description("Nevada")> NV
    <Description("New York")> NY
    <Description("Oklahoma")> OK
    <Description("Ohio")> OH
    <Description("Oregon")> [OR]
    <Description("Pennsylvania")> PA
    <Description("Rhode Island")> RI
    ''' <summary>
    ''' Values follow this declaration order rather than the alphabet: RI is 42 and PR 43, and an
    ''' insertion above shifts every later value.
    ''' </summary>
    <Description("Puerto Rico")> PR
    <Description("South Carolina")> SC
    <Description("South Dakota")> SD
    <Description("Tennessee")> TN
    <Description("Texas")> TX
    <Description("Utah")> UT
    <Description("Virginia")> VA
    <Description("Virgin Islands")> VI
    <Description("Vermont")> VT
    <Description("Washington")> WA
    <Description("Wisconsin")> WI
    <Description("West Virginia")> WV
    <Description("Wyoming")> WY
End Enum

''' <summary>
''' NotSet (-1) is kept apart from NONE (0). The later members take the implicit values 1 to 9
''' in declaration order.
''' </summary>
Public Enum ApplicationPermissionEnum
    NotSet = -1
    NONE = 0
    AcaBasic
    LaserLinkBasic
    TfpBasic
    AcaSponsor
    Accubooks
    Basic
    PayerW
    Payroll
    fetb
End Enum

''' <summary>
''' Values are set explicitly, so they hold if members are reordered.
''' </summary>
Public Enum UpdateCheckerURLSource
    Production = 0
    QA = 1
    Development = 2 'Local
End Enum
