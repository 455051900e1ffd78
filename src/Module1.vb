''' <summary>
''' Holds the shared state and arithmetic of a risk assessment for one structure and up to four
''' connected service lines, all kept in module-level variables shared across the program.
''' ArrayDeclarations must run first, since it allocates every array inside DangerousEvents,
''' Probability, Loss and RiskComponents. The collection-area functions produce the areas that
''' ParameterN turns into event counts. ParameterP and ParameterL then derive probabilities and loss
''' factors, and RisksCalc multiplies the three into per-line components and the totals R1 to R4.
''' Loss and risk arrays use indices 1 to 4 for the four risk kinds, while per-line arrays use 0 to
''' 3.
''' </summary>
Module Module1
    ''' <summary>
    ''' RToler holds five values with 0 at position 0, matching the 1-to-4 indexing of the Loss and
    ''' RiskComponents arrays. LfPath is the folder of the running executable, not the current
    ''' working directory. Lstring has 1001 slots, 0 to 1000, because a VB array bound is the upper
    ''' index.
    ''' </summary>
    Public RToler() As Double = {0, 0.00001, 0.001, 0.0001, 0.001}, LfPath As String = IO.Path.GetDirectoryName(Application.ExecutablePath), Td As Single, Lstring(1000) As String, HardDiskID As Integer, ApplicationID, sFiles() As String, Language As Boolean
    ''' <summary>
    ''' Seven fixed sentences at indices 0 to 6. Item 0 introduces the four numbered conditions in
    ''' items 1 to 4, so those items only read correctly when shown in order after it.
    ''' </summary>
    Public Assumption() As String = {"It is assumed that the whole structure is one zone. If the structure consists of only a part of a building, the dimensions of structure may be used in evaluation of AD provided that the following conditions are fulfilled:", _
        "1. the structure is a separated vertical part of a building", _
        "2. the whole building does not have a risk of explosion", _
        "3. propagation of fire between the structure and other parts of the whole building is avoided by means of walls with resistance to fire of 120min", _
        "4. propagation of overvoltages along common lines, if any, is avoided by means of SPDs installed at the entrance point of such lines in the structure", _
        "It is assumed that the number of persons that are present in the structure are the total persons that are present in the zone, so nz/nt=1", _
        "The ratio ca/ct have not been taken into account and have been replaced by the value 1 because it has been used a represantative value for the tolerable risk R4"}
    ''' <summary>
    ''' One instance of each record is shared by everything, so each calculation step overwrites the
    ''' previous result in place. ArrayDeclarations resets the array members, but scalar members
    ''' such as ND, PA or R1 keep their old values until recomputed.
    ''' </summary>
    Public Risk As TypeRisk, RiskComponents As TypeRiskComponents, Loss As TypeLoss, Probability As TypeProbability, StructureBuilding As TypeStructure
    Public DangerousEvents As TypeDangerousEvents
    ''' <summary>
    ''' ServiceStructure has four entries, 0 to 3, one per line, matching the 0-to-3 loops in
    ''' ParameterN, ParameterP and RisksCalc. StructureL has 51 slots but LoadStructure fills only 0
    ''' to 40, so the rest keep a Nothing name and zero values.
    ''' </summary>
    Public ServiceStructure(3) As TypeStructure, StructureL(50) As TypeStructureL
    ''' <summary>
    ''' One row of the structure-type table: a display name plus Lt, Lf and Lo values, each given
    ''' for risk kinds 1 and 4, matching the Lt, Lf and Lo arrays of TypeLoss.
    ''' </summary>
    Public Structure TypeStructureL
        Dim Name As String
        Dim iLt1 As Double
        Dim iLt4 As Double
        Dim iLf1 As Double
        Dim iLf4 As Double
        Dim iLo1 As Double
        Dim iLo4 As Double
    End Structure
    ''' <summary>
    ''' Dimensions and factors of the main building or of one service line. Length and Width
    ''' describe a rectangle, while Length2/Width2 and Length3/Width3 describe the extra wings taken
    ''' by CollectionAreaL and CollectionAreaPi. ParameterN passes Height as h and multiplies the
    ''' areas AD, AL and AI by the factors Cd, Ct, Ce and Ci.
    ''' </summary>
    Public Structure TypeStructure
        Dim Code As String
        Dim Name As String
        Dim Address As String
        Dim EngineerName As String
        Dim StructureType As String
        Dim Height As Double
        Dim HeightP As Double
        Dim Length As Double
        Dim Width As Double
        Dim Length2 As Double
        Dim Width2 As Double
        Dim Length3 As Double
        Dim Width3 As Double
        ''' <summary>
        ''' For service lines, ParameterN sets AL to 40 times LineLength and AI to 4000 times
        ''' LineLength.
        ''' </summary>
        Dim LineLength As Double
        Dim LineHeight As Double
        Dim Cd As Double
        Dim Ct As Double
        Dim Ce As Double
        Dim Ci As Double
        Dim AD As Double
        Dim AM As Double
        Dim AL As Double
        Dim AI As Double
    End Structure
    ''' <summary>
    ''' Written only by RisksCalc; each total is a sum of selected components at the matching index.
    ''' </summary>
    Public Structure TypeRisk
        Dim R1 As Double
        Dim R2 As Double
        Dim R3 As Double
        Dim R4 As Double
    End Structure
    ''' <summary>
    ''' Every array is Nothing until ArrayDeclarations gives it indices 0 to 4, and RisksCalc then
    ''' fills 1 to 4, one per risk kind. Each Service0..3 array holds one line, and each tot array
    ''' is the sum of the four.
    ''' </summary>
    Public Structure TypeRiskComponents
        Dim RA() As Double
        Dim RB() As Double
        Dim RC() As Double
        Dim RM() As Double
        Dim RUtot() As Double
        Dim RVtot() As Double
        Dim RWtot() As Double
        Dim RZtot() As Double
        Dim RUService0() As Double
        Dim RUService1() As Double
        Dim RUService2() As Double
        Dim RUService3() As Double
        Dim RVService0() As Double
        Dim RVService1() As Double
        Dim RVService2() As Double
        Dim RVService3() As Double
        Dim RWService0() As Double
        Dim RWService1() As Double
        Dim RWService2() As Double
        Dim RWService3() As Double
        Dim RZService0() As Double
        Dim RZService1() As Double
        Dim RZService2() As Double
        Dim RZService3() As Double
    End Structure
    ''' <summary>
    ''' ND and NM describe the structure itself. NDa, NL and Ni get five slots from
    ''' ArrayDeclarations, but ParameterN fills only 0 to 3, one per service line.
    ''' </summary>
    Public Structure TypeDangerousEvents
        Dim ND As Double
        Dim NM As Double
        Dim NDa() As Double
        Dim NL() As Double
        Dim Ni() As Double
    End Structure
    ''' <summary>
    ''' HoursPeople, rt, rp, rf and hz are scalar inputs. Lt, Lf and Lo are inputs per risk kind at
    ''' indices 1 to 4, and ParameterL derives LA, LB and LC from them.
    ''' </summary>
    Public Structure TypeLoss
        Dim HoursPeople As Double
        Dim rt As Double
        Dim rp As Double
        Dim rf As Double
        Dim hz As Double
        Dim Lt() As Double
        Dim Lf() As Double
        Dim Lo() As Double
        Dim LA() As Double
        Dim LB() As Double
        Dim LC() As Double
        Dim LU() As Double
    End Structure
    ''' <summary>
    ''' ParameterP reads the scalars PTA, PSPD, PTU, ks1 and ks2, plus the per-line inputs ks3, ks4,
    ''' PLD, PLI, CLD and CLI at 0 to 3. It writes PA, PC, PM, PU, PV and PZ. PB is read, not
    ''' written, so it must be set beforehand.
    ''' </summary>
    Public Structure TypeProbability
        Dim PTA As Double
        Dim PSPD As Double
        Dim PTU As Double
        Dim ks1, ks2 As Double
        Dim ks3(), ks4() As Double
        Dim Uw() As Double
        Dim PLD() As Double
        Dim PLI() As Double
        Dim CLD() As Double
        Dim CLI() As Double
        Dim PA, PB, PC, PM As Double
        Dim PU() As Double
        Dim PV() As Double
        Dim PZ() As Double
    End Structure
    ''' <summary>
    ''' Gives every array member of the shared records fresh storage. ReDim without Preserve
    ''' discards old contents, so calling this again wipes earlier per-line inputs and results. It
    ''' must run before ParameterN, ParameterP, ParameterL or RisksCalc, which would otherwise index
    ''' Nothing and throw a NullReferenceException.
    ''' </summary>
    Public Sub ArrayDeclarations()
        Dim I As Integer
        ' Sized 0 to 4, although ParameterN writes only 0 to 3.
        ReDim DangerousEvents.NDa(4), DangerousEvents.NL(4), DangerousEvents.Ni(4)
        ReDim Probability.ks3(3), Probability.ks4(3), Probability.Uw(3), Probability.PLD(3), Probability.PLI(3), Probability.CLD(3), Probability.CLI(3), Probability.PU(3), Probability.PV(3), Probability.PZ(3)
        ' New Double arrays already hold 0, so this loop restates the starting value for the four
        ' line slots.
        For I = 0 To 3
            Probability.ks3(I) = 0
            Probability.ks4(I) = 0
            Probability.Uw(I) = 0
            Probability.PLD(I) = 0
            Probability.PLI(I) = 0
            Probability.CLD(I) = 0
            Probability.CLI(I) = 0
            Probability.PU(I) = 0
            Probability.PV(I) = 0
            Probability.PZ(I) = 0
        Next I
        ' Five slots each, so the risk kinds can be addressed as 1 to 4; slot 0 stays 0.
        ReDim Loss.Lt(4), Loss.Lf(4), Loss.Lo(4), Loss.LA(4), Loss.LB(4), Loss.LC(4), Loss.LU(4)
        ReDim RiskComponents.RA(4), RiskComponents.RB(4), RiskComponents.RC(4), RiskComponents.RM(4)
        ReDim RiskComponents.RUtot(4), RiskComponents.RVtot(4), RiskComponents.RWtot(4), RiskComponents.RZtot(4)
        ReDim RiskComponents.RUService0(4), RiskComponents.RUService1(4), RiskComponents.RUService2(4), RiskComponents.RUService3(4)
        ReDim RiskComponents.RVService0(4), RiskComponents.RVService1(4), RiskComponents.RVService2(4), RiskComponents.RVService3(4)
        ReDim RiskComponents.RWService0(4), RiskComponents.RWService1(4), RiskComponents.RWService2(4), RiskComponents.RWService3(4)
        ReDim RiskComponents.RZService0(4), RiskComponents.RZService1(4), RiskComponents.RZService2(4), RiskComponents.RZService3(4)
    End Sub
    ''' <summary>
    ''' Fills table rows 0 to 40 with fixed values, so running it again rewrites the same data. Rows
    ''' 0 to 3 are the only rows with a non-zero iLo1, and rows 39 and 40 are the only ones with a
    ''' non-zero iLt4.
    ''' </summary>
    Public Sub LoadStructure()
        StructureL(0).Name = "Fuel station (risk of explosion)" : StructureL(0).iLt1 = 0.01 : StructureL(0).iLt4 = 0 : StructureL(0).iLf1 = 0.1 : StructureL(0).iLf4 = 1 : StructureL(0).iLo1 = 0.01 : StructureL(0).iLo4 = 0.1
        StructureL(1).Name = "Explosive industry" : StructureL(1).iLt1 = 0.01 : StructureL(1).iLt4 = 0 : StructureL(1).iLf1 = 0.1 : StructureL(1).iLf4 = 1 : StructureL(1).iLo1 = 0.01 : StructureL(1).iLo4 = 0.1
        StructureL(2).Name = "Tank with explosive content" : StructureL(2).iLt1 = 0.01 : StructureL(2).iLt4 = 0 : StructureL(2).iLf1 = 0.1 : StructureL(2).iLf4 = 1 : StructureL(2).iLo1 = 0.01 : StructureL(2).iLo4 = 0.1
        StructureL(3).Name = "Other building with risk of explosion" : StructureL(3).iLt1 = 0.01 : StructureL(3).iLt4 = 0 : StructureL(3).iLf1 = 0.1 : StructureL(3).iLf4 = 1 : StructureL(3).iLo1 = 0.01 : StructureL(3).iLo4 = 0.1
        StructureL(4).Name = "Hospital" : StructureL(4).iLt1 = 0.01 : StructureL(4).iLt4 = 0 : StructureL(4).iLf1 = 0.1 : StructureL(4).iLf4 = 0.5 : StructureL(4).iLo1 = 0 : StructureL(4).iLo4 = 0.01
        StructureL(5).Name = "Hotel" : StructureL(5).iLt1 = 0.01 : StructureL(5).iLt4 = 0 : StructureL(5).iLf1 = 0.1 : StructureL(5).iLf4 = 0.2 : StructureL(5).iLo1 = 0 : StructureL(5).iLo4 = 0.01
        StructureL(6).Name = "School" : StructureL(6).iLt1 = 0.01 : StructureL(6).iLt4 = 0 : StructureL(6).iLf1 = 0.1 : StructureL(6).iLf4 = 0.2 : StructureL(6).iLo1 = 0 : StructureL(6).iLo4 = 0.001
        StructureL(7).Name = "Office building" : StructureL(7).iLt1 = 0.01 : StructureL(7).iLt4 = 0 : StructureL(7).iLf1 = 0.1 : StructureL(7).iLf4 = 0.2 : StructureL(7).iLo1 = 0 : StructureL(7).iLo4 = 0.01
        StructureL(8).Name = "Large house" : StructureL(8).iLt1 = 0.01 : StructureL(8).iLt4 = 0 : StructureL(8).iLf1 = 0.05 : StructureL(8).iLf4 = 0.2 : StructureL(8).iLo1 = 0 : StructureL(8).iLo4 = 0.01
        StructureL(9).Name = "Block of flats" : StructureL(9).iLt1 = 0.01 : StructureL(9).iLt4 = 0 : StructureL(9).iLf1 = 0.05 : StructureL(9).iLf4 = 0.2 : StructureL(9).iLo1 = 0 : StructureL(9).iLo4 = 0.01
        StructureL(10).Name = "Small house" : StructureL(10).iLt1 = 0.01 : StructureL(10).iLt4 = 0 : StructureL(10).iLf1 = 0.01 : StructureL(10).iLf4 = 0.1 : StructureL(10).iLo1 = 0 : StructureL(10).iLo4 = 0.001
        StructureL(11).Name = "Small structure (lodging)" : StructureL(11).iLt1 = 0.01 : StructureL(11).iLt4 = 0 : StructureL(11).iLf1 = 0.01 : StructureL(11).iLf4 = 0.1 : StructureL(11).iLo1 = 0 : StructureL(11).iLo4 = 0.0001
        StructureL(12).Name = "Mall" : StructureL(12).iLt1 = 0.01 : StructureL(12).iLt4 = 0 : StructureL(12).iLf1 = 0.05 : StructureL(12).iLf4 = 0.2 : StructureL(12).iLo1 = 0 : StructureL(12).iLo4 = 0.01
        StructureL(13).Name = "Theater" : StructureL(13).iLt1 = 0.01 : StructureL(13).iLt4 = 0 : StructureL(13).iLf1 = 0.05 : StructureL(13).iLf4 = 0.2 : StructureL(13).iLo1 = 0 : StructureL(13).iLo4 = 0.01
        StructureL(14).Name = "Concert hall" : StructureL(14).iLt1 = 0.01 : StructureL(14).iLt4 = 0 : StructureL(14).iLf1 = 0.05 : StructureL(14).iLf4 = 0.2 : StructureL(14).iLo1 = 0 : StructureL(14).iLo4 = 0.01
        StructureL(15).Name = "Cultural events hall" : StructureL(15).iLt1 = 0.01 : StructureL(15).iLt4 = 0 : StructureL(15).iLf1 = 0.05 : StructureL(15).iLf4 = 0.2 : StructureL(15).iLo1 = 0 : StructureL(15).iLo4 = 0.001
        StructureL(16).Name = "Sport events hall" : StructureL(16).iLt1 = 0.01 : StructureL(16).iLt4 = 0 : StructureL(16).iLf1 = 0.05 : StructureL(16).iLf4 = 0.2 : StructureL(16).iLo1 = 0 : StructureL(16).iLo4 = 0.001
        StructureL(17).Name = "Exhibition hall" : StructureL(17).iLt1 = 0.01 : StructureL(17).iLt4 = 0 : StructureL(17).iLf1 = 0.05 : StructureL(17).iLf4 = 0.2 : StructureL(17).iLo1 = 0 : StructureL(17).iLo4 = 0.001
        StructureL(18).Name = "Ski center" : StructureL(18).iLt1 = 0.01 : StructureL(18).iLt4 = 0 : StructureL(18).iLf1 = 0.05 : StructureL(18).iLf4 = 0.2 : StructureL(18).iLo1 = 0 : StructureL(18).iLo4 = 0.001
        StructureL(19).Name = "Camping" : StructureL(19).iLt1 = 0.01 : StructureL(19).iLt4 = 0 : StructureL(19).iLf1 = 0.05 : StructureL(19).iLf4 = 0.2 : StructureL(19).iLo1 = 0 : StructureL(19).iLo4 = 0.001
        StructureL(20).Name = "Stadium" : StructureL(20).iLt1 = 0.01 : StructureL(20).iLt4 = 0 : StructureL(20).iLf1 = 0.05 : StructureL(20).iLf4 = 0.2 : StructureL(20).iLo1 = 0 : StructureL(20).iLo4 = 0.001
        StructureL(21).Name = "Religious building" : StructureL(21).iLt1 = 0.01 : StructureL(21).iLt4 = 0 : StructureL(21).iLf1 = 0.05 : StructureL(21).iLf4 = 0.2 : StructureL(21).iLo1 = 0 : StructureL(21).iLo4 = 0.001
        StructureL(22).Name = "Museum" : StructureL(22).iLt1 = 0.01 : StructureL(22).iLt4 = 0 : StructureL(22).iLf1 = 0.05 : StructureL(22).iLf4 = 0.5 : StructureL(22).iLo1 = 0 : StructureL(22).iLo4 = 0.001
        StructureL(23).Name = "Gallery" : StructureL(23).iLt1 = 0.01 : StructureL(23).iLt4 = 0 : StructureL(23).iLf1 = 0.05 : StructureL(23).iLf4 = 0.5 : StructureL(23).iLo1 = 0 : StructureL(23).iLo4 = 0.001
        StructureL(24).Name = "Industrial building" : StructureL(24).iLt1 = 0.01 : StructureL(24).iLt4 = 0 : StructureL(24).iLf1 = 0.02 : StructureL(24).iLf4 = 0.5 : StructureL(24).iLo1 = 0 : StructureL(24).iLo4 = 0.01
        StructureL(25).Name = "Power plant" : StructureL(25).iLt1 = 0.01 : StructureL(25).iLt4 = 0 : StructureL(25).iLf1 = 0.02 : StructureL(25).iLf4 = 0.5 : StructureL(25).iLo1 = 0 : StructureL(25).iLo4 = 0.01
        StructureL(26).Name = "PV plant" : StructureL(26).iLt1 = 0.01 : StructureL(26).iLt4 = 0 : StructureL(26).iLf1 = 0.02 : StructureL(26).iLf4 = 0.5 : StructureL(26).iLo1 = 0 : StructureL(26).iLo4 = 0.01
        StructureL(27).Name = "Substation building" : StructureL(27).iLt1 = 0.01 : StructureL(27).iLt4 = 0 : StructureL(27).iLf1 = 0.02 : StructureL(27).iLf4 = 0.5 : StructureL(27).iLo1 = 0 : StructureL(27).iLo4 = 0.01
        StructureL(28).Name = "Wind farm" : StructureL(28).iLt1 = 0.01 : StructureL(28).iLt4 = 0 : StructureL(28).iLf1 = 0.02 : StructureL(28).iLf4 = 0.5 : StructureL(28).iLo1 = 0 : StructureL(28).iLo4 = 0.01
        StructureL(29).Name = "Tank with no explosive content" : StructureL(29).iLt1 = 0.01 : StructureL(29).iLt4 = 0 : StructureL(29).iLf1 = 0.02 : StructureL(29).iLf4 = 0.5 : StructureL(29).iLo1 = 0 : StructureL(29).iLo4 = 0.01
        StructureL(30).Name = "Warehouse (high value material)" : StructureL(30).iLt1 = 0.01 : StructureL(30).iLt4 = 0 : StructureL(30).iLf1 = 0.01 : StructureL(30).iLf4 = 0.5 : StructureL(30).iLo1 = 0 : StructureL(30).iLo4 = 0.01
        StructureL(31).Name = "TV-radio station" : StructureL(31).iLt1 = 0.01 : StructureL(31).iLt4 = 0 : StructureL(31).iLf1 = 0.02 : StructureL(31).iLf4 = 0.2 : StructureL(31).iLo1 = 0 : StructureL(31).iLo4 = 0.01
        StructureL(32).Name = "Logistics warehouse (low value material)" : StructureL(32).iLt1 = 0.01 : StructureL(32).iLt4 = 0 : StructureL(32).iLf1 = 0.01 : StructureL(32).iLf4 = 0.1 : StructureL(32).iLo1 = 0 : StructureL(32).iLo4 = 0.001
        StructureL(33).Name = "Bank" : StructureL(33).iLt1 = 0.01 : StructureL(33).iLt4 = 0 : StructureL(33).iLf1 = 0.02 : StructureL(33).iLf4 = 0.2 : StructureL(33).iLo1 = 0 : StructureL(33).iLo4 = 0.01
        StructureL(34).Name = "Airport building" : StructureL(34).iLt1 = 0.01 : StructureL(34).iLt4 = 0 : StructureL(34).iLf1 = 0.02 : StructureL(34).iLf4 = 0.2 : StructureL(34).iLo1 = 0 : StructureL(34).iLo4 = 0.01
        StructureL(35).Name = "Port building" : StructureL(35).iLt1 = 0.01 : StructureL(35).iLt4 = 0 : StructureL(35).iLf1 = 0.02 : StructureL(35).iLf4 = 0.2 : StructureL(35).iLo1 = 0 : StructureL(35).iLo4 = 0.01
        StructureL(36).Name = "Marine" : StructureL(36).iLt1 = 0.01 : StructureL(36).iLt4 = 0 : StructureL(36).iLf1 = 0.02 : StructureL(36).iLf4 = 0.2 : StructureL(36).iLo1 = 0 : StructureL(36).iLo4 = 0.01
        StructureL(37).Name = "Railway station" : StructureL(37).iLt1 = 0.01 : StructureL(37).iLt4 = 0 : StructureL(37).iLf1 = 0.02 : StructureL(37).iLf4 = 0.2 : StructureL(37).iLo1 = 0 : StructureL(37).iLo4 = 0.01
        StructureL(38).Name = "Prison" : StructureL(38).iLt1 = 0.01 : StructureL(38).iLt4 = 0 : StructureL(38).iLf1 = 0.1 : StructureL(38).iLf4 = 0.2 : StructureL(38).iLo1 = 0 : StructureL(38).iLo4 = 0.001
        StructureL(39).Name = "Livestock housing" : StructureL(39).iLt1 = 0.01 : StructureL(39).iLt4 = 0.01 : StructureL(39).iLf1 = 0.1 : StructureL(39).iLf4 = 0.5 : StructureL(39).iLo1 = 0 : StructureL(39).iLo4 = 0.0001
        StructureL(40).Name = "Animals farm" : StructureL(40).iLt1 = 0.01 : StructureL(40).iLt4 = 0.01 : StructureL(40).iLf1 = 0.1 : StructureL(40).iLf4 = 0.5 : StructureL(40).iLo1 = 0 : StructureL(40).iLo4 = 0.0001
    End Sub
    ''' <summary>
    ''' atan(1) is π/4, so this equals Math.PI; it is recomputed on each call.
    ''' </summary>
    Public Function Pi() As Double
        Pi = 4 * Math.Atan(1)
    End Function
    ''' <summary>
    ''' The result is the footprint l·w, plus strips of width 3h along the sides, plus a full circle
    ''' of radius 3h, or a circle of radius 3·Hp if that is larger. Example: l=20, w=10, h=5, Hp=0
    ''' gives 200 + 900 + 706.9 = 1806.9. With Hp=10, the circle π·900 ≈ 2827.4 wins.
    ''' </summary>
    Public Function CollectionArea(ByVal l As Double, ByVal w As Double, ByVal h As Double, ByVal Hp As Double) As Double
        Dim t1, t2 As Double
        t1 = l * w + 2 * (3 * h) * (l + w) + Pi() * ((3 * h) ^ 2)
        t2 = Pi() * (3 * Hp) ^ 2
        If t1 > t2 Then CollectionArea = t1 Else CollectionArea = t2
    End Function
    ''' <summary>
    ''' A circle of radius D/2 + 3h, again compared with π(3Hp)². Example: D=10, h=5 gives π·20² ≈
    ''' 1256.6.
    ''' </summary>
    Public Function CollectionAreaCyl(ByVal D As Double, ByVal h As Double, ByVal Hp As Double) As Double
        Dim t1, t2 As Double
        t1 = Pi() * (D / 2 + 3 * h) ^ 2
        t2 = Pi() * (3 * Hp) ^ 2
        If t1 > t2 Then CollectionAreaCyl = t1 Else CollectionAreaCyl = t2
    End Function
    ''' <summary>
    ''' For a two-wing plan, if L2 &lt; w or l &lt; W2 the function returns the fixed value 1 rather
    ''' than a computed area, and callers see no other signal.
    ''' </summary>
    Public Function CollectionAreaL(ByVal l As Double, ByVal w As Double, ByVal L2 As Double, ByVal W2 As Double, ByVal h As Double, ByVal Hp As Double) As Double
        Dim t1, t2, t3 As Double
        If (L2 - w < 0) Or (l - W2 < 0) Then
            CollectionAreaL = 1
            Exit Function
        End If
        ' When both free lengths reach 3h, t3 is (l−W2 + L2−w − 3h)·3h; otherwise it is the full
        ' product (l−W2)·(L2−w). Example: l=30, w=10, L2=20, W2=8, h=2 gives free lengths 22 and
        ' 10, both ≥ 6, so t3 = 26·6 = 156.
        If (L2 - w >= 3 * h) And (l - W2 >= 3 * h) Then
            t3 = (l - W2 + L2 - w - 3 * h) * 3 * h
        Else
            t3 = (l - W2) * (L2 - w)
        End If
        ' Continuing the example: 300 + 80 + 6·68 + 156 + 5π·36/4 ≈ 300 + 80 + 408 + 156 + 141.4 =
        ' 1085.4. 9π·Hp² equals π(3Hp)², the same lower bound as in CollectionArea.
        t1 = l * w + (L2 - w) * W2 + 3 * h * (l + L2 + w + W2) + t3 + (5 * Pi() * (3 * h) ^ 2) / 4
        t2 = 9 * Pi() * Hp ^ 2
        If t1 > t2 Then Return (t1) Else Return (t2)
    End Function
    ''' <summary>
    ''' For a three-wing plan, it returns 1 if l or L3 is smaller than W2. Otherwise it applies the
    ''' CollectionArea formula to a rectangle of L2 by the longer of l and L3. Example: L2=20, l=15,
    ''' L3=12, h=2 gives 300 + 420 + 36π ≈ 833.1.
    ''' </summary>
    Public Function CollectionAreaPi(ByVal l As Double, ByVal w As Double, ByVal L2 As Double, ByVal W2 As Double, ByVal L3 As Double, ByVal W3 As Double, ByVal h As Double, ByVal Hp As Double) As Double
        Dim t1, t2 As Double
        If (l < W2) Or (L3 < W2) Then
            CollectionAreaPi = 1
            Exit Function
        End If
        If l > L3 Then
            t1 = L2 * l + 2 * (3 * h) * (L2 + l) + Pi() * ((3 * h) ^ 2)
        Else
            t1 = L2 * L3 + 2 * (3 * h) * (L2 + L3) + Pi() * ((3 * h) ^ 2)
        End If
        t2 = 9 * Pi() * Hp ^ 2
        If t1 > t2 Then CollectionAreaPi = t1 Else CollectionAreaPi = t2
    End Function
    ''' <summary>
    ''' The result is 1000·(l+w) plus π·500², and neither height is an input. Example: l=20, w=10
    ''' gives 30000 + 785398.2 ≈ 815398.2.
    ''' </summary>
    Public Function CollectionAreaAM(ByVal l As Double, ByVal w As Double) As Double
        CollectionAreaAM = 1000 * (l + w) + Pi() * 250000
    End Function
    ''' <summary>
    ''' Uses the same guard as CollectionAreaL, returning 1 when L2 &lt; w or l &lt; W2. Otherwise
    ''' it puts L2 + l in place of l + w.
    ''' </summary>
    Public Function CollectionAreaAML(ByVal l As Double, ByVal w As Double, ByVal L2 As Double, ByVal W2 As Double) As Double
        If (L2 < w) Or (l < W2) Then
            CollectionAreaAML = 1
            Exit Function
        End If
        CollectionAreaAML = 1000 * (L2 + l) + Pi() * 250000
    End Function
    ''' <summary>
    ''' Uses the same guard as CollectionAreaPi, then adds L2 to the longer of l and L3.
    ''' </summary>
    Public Function CollectionAreaAMPi(ByVal l As Double, ByVal w As Double, ByVal L2 As Double, ByVal W2 As Double, ByVal L3 As Double, ByVal W3 As Double) As Double
        Dim t1 As Double
        If (l < W2) Or (L3 < W2) Then
            CollectionAreaAMPi = 1
            Exit Function
        End If
        If l > L3 Then
            t1 = 1000 * (L2 + l) + Pi() * 250000
        Else
            t1 = 1000 * (L2 + L3) + Pi() * 250000
        End If
        CollectionAreaAMPi = t1
    End Function
    ''' <summary>
    ''' Needs Td, StructureBuilding.AD, AM and Cd, and every ServiceStructure's dimensions and
    ''' factors set beforehand. NDa, NL and Ni must already be allocated by ArrayDeclarations.
    ''' </summary>
    Public Sub ParameterN()
        Dim I As Integer
        For I = 0 To 3
            ' Hp is passed as 0, so for non-negative dimensions AD comes from the rectangle
            ' formula of each line.
            ServiceStructure(I).AD = CollectionArea(ServiceStructure(I).Length, ServiceStructure(I).Width, ServiceStructure(I).Height, 0)
            ' Both line areas scale linearly; a LineLength of 1000 gives AL = 40000 and AI =
            ' 4000000.
            ServiceStructure(I).AL = 40 * ServiceStructure(I).LineLength
            ServiceStructure(I).AI = 4000 * ServiceStructure(I).LineLength
        Next I
        ' Each count is 0.1·Td times an area times its factors times 10⁻⁶. Example: Td=40,
        ' AD=1806.9, Cd=1 gives about 0.00723. Any factor left at 0 makes that count 0.
        DangerousEvents.ND = 0.1 * Td * Module1.StructureBuilding.AD * Module1.StructureBuilding.Cd * (10 ^ -6)
        ' NM uses AM with no C factor at all.
        DangerousEvents.NM = 0.1 * Td * Module1.StructureBuilding.AM * (10 ^ -6)
        For I = 0 To 3
            ' NDa multiplies by Cd and Ct, while NL and Ni multiply by Ce, Ct and Ci but not Cd.
            DangerousEvents.NDa(I) = 0.1 * Td * ServiceStructure(I).AD * ServiceStructure(I).Cd * ServiceStructure(I).Ct * (10 ^ -6)
            DangerousEvents.NL(I) = 0.1 * Td * ServiceStructure(I).AL * ServiceStructure(I).Ce * ServiceStructure(I).Ct * ServiceStructure(I).Ci * (10 ^ -6)
            DangerousEvents.Ni(I) = 0.1 * Td * ServiceStructure(I).AI * ServiceStructure(I).Ce * ServiceStructure(I).Ct * ServiceStructure(I).Ci * (10 ^ -6)
        Next I
    End Sub
    ''' <summary>
    ''' PA is derived from PB, so PB must already hold its value. PC and PM are products over all
    ''' four line slots, so unused slots must keep zero CLD and ks values to leave the result
    ''' unchanged.
    ''' </summary>
    Public Sub ParameterP()
        Dim I As Integer, p As Double
        p = 1
        Probability.PA = Probability.PTA * Probability.PB
        ' PC = 1 − Π(1 − PSPD·CLD(i)), so a line with CLD 0 contributes a factor of 1. Example:
        ' PSPD=1 and CLD = 1,0,0,0 give p = 0 and PC = 1; with all CLD = 0, PC = 0.
        For I = 0 To 3
            p = p * (1 - Probability.PSPD * Probability.CLD(I))
        Next I
        Probability.PC = 1 - p
        ' p must be reset to 1 here, or PM would also carry the CLD factors from the loop above.
        p = 1
        For I = 0 To 3
            ' Each line contributes PSPD·(ks1·ks2·ks3·ks4)². Example: with PSPD=1, ks1=ks2=1, and
            ' ks3=ks4=0.5 on one line only, p = 1 − 0.0625 and PM = 0.0625.
            p = p * (1 - Probability.PSPD * (Probability.ks1 * Probability.ks2 * Probability.ks3(I) * Probability.ks4(I)) ^ 2)
        Next I
        Probability.PM = 1 - p
        ' PU carries the extra factor PTU, so for each line PU = PTU·PV.
        For I = 0 To 3
            Probability.PU(I) = Probability.PTU * Probability.PSPD * Probability.PLD(I) * Probability.CLD(I)
        Next I
        For I = 0 To 3
            Probability.PV(I) = Probability.PSPD * Probability.PLD(I) * Probability.CLD(I)
            ' PZ uses the PLI/CLI pair in place of PLD/CLD.
            Probability.PZ(I) = Probability.PSPD * Probability.PLI(I) * Probability.CLI(I)
        Next I
    End Sub
    ''' <summary>
    ''' Builds LA, LB and LC at indices 1 to 4 from Lt, Lf and Lo at the same indices; index 0 is
    ''' never written.
    ''' </summary>
    Public Sub ParameterL()
        Dim I As Integer
        For I = 1 To 4
            ' Only kind 1 is scaled by HoursPeople/8760, and only its LB includes hz. Example:
            ' HoursPeople=2190 gives a factor of 0.25, so rt=0.01 and Lt(1)=0.01 give
            ' LA(1)=0.000025.
            If I = 1 Then
                Loss.LA(I) = Loss.rt * Loss.Lt(I) * Loss.HoursPeople / 8760
                Loss.LB(I) = Loss.rp * Loss.hz * Loss.rf * Loss.Lf(I) * Loss.HoursPeople / 8760
                Loss.LC(I) = Loss.Lo(I) * Loss.HoursPeople / 8760
            ElseIf I = 4 Then
                Loss.LA(I) = Loss.rt * Loss.Lt(I)
                Loss.LB(I) = Loss.rp * Loss.rf * Loss.Lf(I)
                Loss.LC(I) = Loss.Lo(I)
            Else
                Loss.LA(I) = Loss.rt * Loss.Lt(I)
                Loss.LB(I) = Loss.rp * Loss.rf * Loss.Lf(I)
                Loss.LC(I) = Loss.Lo(I)
            End If
        Next I
    End Sub
    Public Sub RisksCalc()
        Dim I As Integer
        For I = 1 To 4
            ' RA, RB and RC share ND, while RM uses NM. RA pairs with LA, RB with LB, and both RC
            ' and RM with LC.
            RiskComponents.RA(I) = DangerousEvents.ND * Probability.PA * Loss.LA(I)
            RiskComponents.RB(I) = DangerousEvents.ND * Probability.PB * Loss.LB(I)
            RiskComponents.RC(I) = DangerousEvents.ND * Probability.PC * Loss.LC(I)
            RiskComponents.RM(I) = DangerousEvents.NM * Probability.PM * Loss.LC(I)
            ' For each line, RU, RV and RW use that line's NL + NDa, while RZ uses Ni alone. RW
            ' multiplies PV, not PZ, by LC.
            RiskComponents.RUService0(I) = (DangerousEvents.NL(0) + DangerousEvents.NDa(0)) * Probability.PU(0) * Loss.LA(I)
            RiskComponents.RVService0(I) = (DangerousEvents.NL(0) + DangerousEvents.NDa(0)) * Probability.PV(0) * Loss.LB(I)
            RiskComponents.RWService0(I) = (DangerousEvents.NL(0) + DangerousEvents.NDa(0)) * Probability.PV(0) * Loss.LC(I)
            RiskComponents.RZService0(I) = DangerousEvents.Ni(0) * Probability.PZ(0) * Loss.LC(I)

            RiskComponents.RUService1(I) = (DangerousEvents.NL(1) + DangerousEvents.NDa(1)) * Probability.PU(1) * Loss.LA(I)
            RiskComponents.RVService1(I) = (DangerousEvents.NL(1) + DangerousEvents.NDa(1)) * Probability.PV(1) * Loss.LB(I)
            RiskComponents.RWService1(I) = (DangerousEvents.NL(1) + DangerousEvents.NDa(1)) * Probability.PV(1) * Loss.LC(I)
            RiskComponents.RZService1(I) = DangerousEvents.Ni(1) * Probability.PZ(1) * Loss.LC(I)

            RiskComponents.RUService2(I) = (DangerousEvents.NL(2) + DangerousEvents.NDa(2)) * Probability.PU(2) * Loss.LA(I)
            RiskComponents.RVService2(I) = (DangerousEvents.NL(2) + DangerousEvents.NDa(2)) * Probability.PV(2) * Loss.LB(I)
            RiskComponents.RWService2(I) = (DangerousEvents.NL(2) + DangerousEvents.NDa(2)) * Probability.PV(2) * Loss.LC(I)
            RiskComponents.RZService2(I) = DangerousEvents.Ni(2) * Probability.PZ(2) * Loss.LC(I)

            RiskComponents.RUService3(I) = (DangerousEvents.NL(3) + DangerousEvents.NDa(3)) * Probability.PU(3) * Loss.LA(I)
            RiskComponents.RVService3(I) = (DangerousEvents.NL(3) + DangerousEvents.NDa(3)) * Probability.PV(3) * Loss.LB(I)
            RiskComponents.RWService3(I) = (DangerousEvents.NL(3) + DangerousEvents.NDa(3)) * Probability.PV(3) * Loss.LC(I)
            RiskComponents.RZService3(I) = DangerousEvents.Ni(3) * Probability.PZ(3) * Loss.LC(I)
        Next I

        For I = 1 To 4
            RiskComponents.RUtot(I) = 0
            RiskComponents.RVtot(I) = 0
            RiskComponents.RWtot(I) = 0
            RiskComponents.RZtot(I) = 0
        Next I
        For I = 1 To 4
            ' Each total adds the four line components of the same risk kind.
            RiskComponents.RUtot(I) = RiskComponents.RUService0(I) + RiskComponents.RUService1(I) + RiskComponents.RUService2(I) + RiskComponents.RUService3(I)
            RiskComponents.RVtot(I) = RiskComponents.RVService0(I) + RiskComponents.RVService1(I) + RiskComponents.RVService2(I) + RiskComponents.RVService3(I)
            RiskComponents.RWtot(I) = RiskComponents.RWService0(I) + RiskComponents.RWService1(I) + RiskComponents.RWService2(I) + RiskComponents.RWService3(I)
            RiskComponents.RZtot(I) = RiskComponents.RZService0(I) + RiskComponents.RZService1(I) + RiskComponents.RZService2(I) + RiskComponents.RZService3(I)
        Next I

        ' R1 and R4 each add all eight components of their kind.
        Risk.R1 = RiskComponents.RA(1) + RiskComponents.RB(1) + RiskComponents.RC(1) + RiskComponents.RM(1) + RiskComponents.RUtot(1) + RiskComponents.RVtot(1) + RiskComponents.RWtot(1) + RiskComponents.RZtot(1)
        ' R2 leaves out RA and RUtot, and R3 takes only RB and RVtot. Editing one of these sums
        ' changes only the matching R value.
        Risk.R2 = RiskComponents.RB(2) + RiskComponents.RC(2) + RiskComponents.RM(2) + RiskComponents.RVtot(2) + RiskComponents.RWtot(2) + RiskComponents.RZtot(2)
        Risk.R3 = RiskComponents.RB(3) + RiskComponents.RVtot(3)
        Risk.R4 = RiskComponents.RA(4) + RiskComponents.RB(4) + RiskComponents.RC(4) + RiskComponents.RM(4) + RiskComponents.RUtot(4) + RiskComponents.RVtot(4) + RiskComponents.RWtot(4) + RiskComponents.RZtot(4)
    End Sub
    ''' <summary>
    ''' Builds "width X height" from the primary screen bounds, for example "1920 X 1080"; with
    ''' several monitors, only the primary one is measured.
    ''' </summary>
    Public Function ScreenResolution() As String
        Dim sw As Integer = Screen.PrimaryScreen.Bounds.Width()
        Dim sh As Integer = Screen.PrimaryScreen.Bounds.Height()
        ScreenResolution = sw & " X " & sh
    End Function
    ''' <summary>
    ''' Shows a step screen as a child of the main window and in front of the other steps, as the
    ''' step buttons of Form1..Form4 and Form5's OK do. A screen already open is only brought to
    ''' the front.
    ''' </summary>
    Public Sub ShowStep(ByVal StepForm As Form, ByVal MainWindow As Form)
        ' WinForms accepts MdiParent only when MainWindow.IsMdiContainer is True and throws
        ' ArgumentException otherwise.
        StepForm.MdiParent = MainWindow
        StepForm.Show()
        StepForm.BringToFront()
    End Sub
End Module
