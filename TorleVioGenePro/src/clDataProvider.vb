''' <summary>
''' Defines what a data source must supply for a herd: database and herd identifiers, species and
''' feature flags, trait definitions, the animal list, quick calving seasons, and mail and SMTP
''' settings. Callers pass it choice and mating datasets to post, with flags for deleting existing
''' choices and for leaving out pregnant animals, and each post returns a Boolean. TraitDef pairs
''' the herd and breed averages with their own HasHerdAvg and HasBreedAvg fields, and keeps separate
''' database, view and real view positions. SMPTDetails groups the host, port, credentials, SSL
''' switch and copy address used for sending mail.
''' </summary>
Public Interface clDataProvider

    ReadOnly Property GetDBID() As Integer
    ReadOnly Property GetHerdID() As Integer

    Function GetTraitDefs() As TraitDef()
    ReadOnly Property SubType() As Integer
    ReadOnly Property IsBeef() As Boolean
    ReadOnly Property IsSheep() As Boolean
    ReadOnly Property IsNewHerd() As Boolean
    ReadOnly Property EmptyBeforeSync() As Boolean
    ReadOnly Property ShowTraitHelp() As Boolean
    ReadOnly Property VarAvailable() As Boolean
    ReadOnly Property UseEBVIndexes() As Boolean
    ReadOnly Property HasGroupMove() As Boolean

    Property MailType As Integer
    Property SendMailDirect As Boolean
    Property ShowMailSuccess As Boolean

    ReadOnly Property MyEMailAddr() As String
    ReadOnly Property SMTPSettings() As SMPTDetails

    Sub Init()

    Sub SetObjRef(ByVal num As Integer, ByRef obj As Object)
    Sub ShowGroupMove(ByRef form As Form, ByRef Anis As ArrayList)

    Function GetAnimals() As dsDPAnimals
    Sub LoadQuickCalvingSeasons(ByRef ds As dsLists)

    Function PostChoices(ByRef Choices As dsChoices, ByVal DelExistingChoices As Boolean, ByVal DoNotPostForPregAnimals As Boolean) As Boolean
    Function PostMatings(ByRef Matings As dsMatings, ByVal ExcludePregAnis As Boolean) As Boolean
    Function GetSpecieStrings(ByVal lang As clGPCommonMain.LangTypes) As ArrayList

    Structure TraitDef
        Dim Code As String
        Dim Name As String

        Dim Decimals As Integer
        Dim HerdAvg As Single
        Dim HasHerdAvg As Boolean
        Dim BreedAvg As Single
        Dim HasBreedAvg As Boolean
        Dim BreedVar As Single
        Dim GraphFactor As Single

        Dim Category As String
        Dim Description As String

        Dim ExtremeNeg As String
        Dim ExtremePos As String

        Dim D1 As Boolean
        Dim D2 As Boolean
        Dim D3 As Boolean
        Dim D4 As Boolean
        Dim D5 As Boolean
        Dim D6 As Boolean

        Dim QuideLine As String

        Dim DBFieldPos As Integer
        Dim ViewPos As Integer
        Dim RealViewPos As Integer
        Dim Visible As Integer
    End Structure

    Structure SMPTDetails
        Dim Host As String
        Dim Port As Integer
        Dim UserName As String
        Dim UserPW As String
        Dim UseSSL As Boolean
        Dim CC As String
    End Structure
End Interface
