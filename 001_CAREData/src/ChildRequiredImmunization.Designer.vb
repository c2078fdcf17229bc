Option Strict On
Option Explicit On

Imports System
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ChildRequiredImmunization"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class ChildRequiredImmunization
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ChildRequiredImmunization object.
    '''</summary>
    '''<param name="immunizationIDP1">Initial value of the ImmunizationIDP1 property.</param>
    '''<param name="polioDate1">Initial value of the PolioDate1 property.</param>
    '''<param name="polioExemptReason1">Initial value of the PolioExemptReason1 property.</param>
    '''<param name="polioNotes1">Initial value of the PolioNotes1 property.</param>
    '''<param name="immunizationIDP2">Initial value of the ImmunizationIDP2 property.</param>
    '''<param name="immunizationIDP3">Initial value of the ImmunizationIDP3 property.</param>
    '''<param name="immunizationIDP4">Initial value of the ImmunizationIDP4 property.</param>
    '''<param name="polioDate2">Initial value of the PolioDate2 property.</param>
    '''<param name="polioDate3">Initial value of the PolioDate3 property.</param>
    '''<param name="polioDate4">Initial value of the PolioDate4 property.</param>
    '''<param name="polioExemptReason2">Initial value of the PolioExemptReason2 property.</param>
    '''<param name="polioExemptReason3">Initial value of the PolioExemptReason3 property.</param>
    '''<param name="polioExemptReason4">Initial value of the PolioExemptReason4 property.</param>
    '''<param name="polioNotes2">Initial value of the PolioNotes2 property.</param>
    '''<param name="polioNotes3">Initial value of the PolioNotes3 property.</param>
    '''<param name="polioNotes4">Initial value of the PolioNotes4 property.</param>
    '''<param name="immunizationIDDTP1">Initial value of the ImmunizationIDDTP1 property.</param>
    '''<param name="immunizationIDDTP2">Initial value of the ImmunizationIDDTP2 property.</param>
    '''<param name="immunizationIDDTP3">Initial value of the ImmunizationIDDTP3 property.</param>
    '''<param name="immunizationIDDTP4">Initial value of the ImmunizationIDDTP4 property.</param>
    '''<param name="immunizationIDDTP5">Initial value of the ImmunizationIDDTP5 property.</param>
    '''<param name="dTPDate1">Initial value of the DTPDate1 property.</param>
    '''<param name="dTPDate2">Initial value of the DTPDate2 property.</param>
    '''<param name="dTPDate3">Initial value of the DTPDate3 property.</param>
    '''<param name="dTPDate4">Initial value of the DTPDate4 property.</param>
    '''<param name="dTPDate5">Initial value of the DTPDate5 property.</param>
    '''<param name="dTPExemptReason1">Initial value of the DTPExemptReason1 property.</param>
    '''<param name="dTPExemptReason2">Initial value of the DTPExemptReason2 property.</param>
    '''<param name="dTPExemptReason3">Initial value of the DTPExemptReason3 property.</param>
    '''<param name="dTPExemptReason4">Initial value of the DTPExemptReason4 property.</param>
    '''<param name="dTPExemptReason5">Initial value of the DTPExemptReason5 property.</param>
    '''<param name="dTPNotes1">Initial value of the DTPNotes1 property.</param>
    '''<param name="dTPNotes2">Initial value of the DTPNotes2 property.</param>
    '''<param name="dTPNotes3">Initial value of the DTPNotes3 property.</param>
    '''<param name="dTPNotes4">Initial value of the DTPNotes4 property.</param>
    '''<param name="dTPNotes5">Initial value of the DTPNotes5 property.</param>
    '''<param name="immunizationIDHIB1">Initial value of the ImmunizationIDHIB1 property.</param>
    '''<param name="immunizationIDHIB2">Initial value of the ImmunizationIDHIB2 property.</param>
    '''<param name="immunizationIDHIB3">Initial value of the ImmunizationIDHIB3 property.</param>
    '''<param name="immunizationIDHIB4">Initial value of the ImmunizationIDHIB4 property.</param>
    '''<param name="hIBDate1">Initial value of the HIBDate1 property.</param>
    '''<param name="hIBDate2">Initial value of the HIBDate2 property.</param>
    '''<param name="hIBDate3">Initial value of the HIBDate3 property.</param>
    '''<param name="hIBDate4">Initial value of the HIBDate4 property.</param>
    '''<param name="hIBExemptReason1">Initial value of the HIBExemptReason1 property.</param>
    '''<param name="hIBExemptReason2">Initial value of the HIBExemptReason2 property.</param>
    '''<param name="hIBExemptReason3">Initial value of the HIBExemptReason3 property.</param>
    '''<param name="hIBExemptReason4">Initial value of the HIBExemptReason4 property.</param>
    '''<param name="hIBNotes1">Initial value of the HIBNotes1 property.</param>
    '''<param name="hIBNotes2">Initial value of the HIBNotes2 property.</param>
    '''<param name="hIBNotes3">Initial value of the HIBNotes3 property.</param>
    '''<param name="hIBNotes4">Initial value of the HIBNotes4 property.</param>
    '''<param name="immunizationIDMMR1">Initial value of the ImmunizationIDMMR1 property.</param>
    '''<param name="immunizationIDMMR2">Initial value of the ImmunizationIDMMR2 property.</param>
    '''<param name="mMRDate1">Initial value of the MMRDate1 property.</param>
    '''<param name="mMRDate2">Initial value of the MMRDate2 property.</param>
    '''<param name="mMRExemptReason1">Initial value of the MMRExemptReason1 property.</param>
    '''<param name="mMRExemptReason2">Initial value of the MMRExemptReason2 property.</param>
    '''<param name="mMRNotes1">Initial value of the MMRNotes1 property.</param>
    '''<param name="mMRNotes2">Initial value of the MMRNotes2 property.</param>
    '''<param name="immunizationIDHepB1">Initial value of the ImmunizationIDHepB1 property.</param>
    '''<param name="immunizationIDHepB2">Initial value of the ImmunizationIDHepB2 property.</param>
    '''<param name="immunizationIDHepB3">Initial value of the ImmunizationIDHepB3 property.</param>
    '''<param name="hepBDate1">Initial value of the HepBDate1 property.</param>
    '''<param name="hepBDate2">Initial value of the HepBDate2 property.</param>
    '''<param name="hepBDate3">Initial value of the HepBDate3 property.</param>
    '''<param name="hepBExemptReason1">Initial value of the HepBExemptReason1 property.</param>
    '''<param name="hepBExemptReason2">Initial value of the HepBExemptReason2 property.</param>
    '''<param name="hepBExemptReason3">Initial value of the HepBExemptReason3 property.</param>
    '''<param name="hepBNotes1">Initial value of the HepBNotes1 property.</param>
    '''<param name="hepBNotes2">Initial value of the HepBNotes2 property.</param>
    '''<param name="hepBNotes3">Initial value of the HepBNotes3 property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="hepBDate4">Initial value of the HepBDate4 property.</param>
    '''<param name="hepADate1">Initial value of the HepADate1 property.</param>
    '''<param name="hepADate2">Initial value of the HepADate2 property.</param>
    '''<param name="hepAExemptReason1">Initial value of the HepAExemptReason1 property.</param>
    '''<param name="hepAExemptReason2">Initial value of the HepAExemptReason2 property.</param>
    '''<param name="hepANotes1">Initial value of the HepANotes1 property.</param>
    '''<param name="hepANotes2">Initial value of the HepANotes2 property.</param>
    '''<param name="immunizationIDHepA1">Initial value of the ImmunizationIDHepA1 property.</param>
    '''<param name="immunizationIDHepA2">Initial value of the ImmunizationIDHepA2 property.</param>
    '''<param name="immunizationIDVar1">Initial value of the ImmunizationIDVar1 property.</param>
    '''<param name="immunizationIDVar2">Initial value of the ImmunizationIDVar2 property.</param>
    '''<param name="varDate1">Initial value of the VarDate1 property.</param>
    '''<param name="varDate2">Initial value of the VarDate2 property.</param>
    '''<param name="varExemptReason1">Initial value of the VarExemptReason1 property.</param>
    '''<param name="varExemptReason2">Initial value of the VarExemptReason2 property.</param>
    '''<param name="varNotes1">Initial value of the VarNotes1 property.</param>
    '''<param name="varNotes2">Initial value of the VarNotes2 property.</param>
    '''<param name="dTPDate6">Initial value of the DTPDate6 property.</param>
    '''<param name="dTPExemptReason6">Initial value of the DTPExemptReason6 property.</param>
    '''<param name="dTPNotes6">Initial value of the DTPNotes6 property.</param>
    '''<param name="immunizationIDDTP6">Initial value of the ImmunizationIDDTP6 property.</param>
    '''<param name="immunizationIDP5">Initial value of the ImmunizationIDP5 property.</param>
    '''<param name="polioDate5">Initial value of the PolioDate5 property.</param>
    '''<param name="polioExemptReason5">Initial value of the PolioExemptReason5 property.</param>
    '''<param name="polioNotes5">Initial value of the PolioNotes5 property.</param>
    '''<param name="dTPDate7">Initial value of the DTPDate7 property.</param>
    '''<param name="dTPExemptStopDate7">Initial value of the DTPExemptStopDate7 property.</param>
    '''<param name="dTPExemptReason7">Initial value of the DTPExemptReason7 property.</param>
    '''<param name="hepADate3">Initial value of the HepADate3 property.</param>
    '''<param name="hepAExemptReason3">Initial value of the HepAExemptReason3 property.</param>
    '''<param name="hepAExemptStopDate3">Initial value of the HepAExemptStopDate3 property.</param>
    '''<param name="hepBExemptReason4">Initial value of the HepBExemptReason4 property.</param>
    '''<param name="hepBExemptStopDate4">Initial value of the HepBExemptStopDate4 property.</param>
    '''<param name="hIBDate5">Initial value of the HIBDate5 property.</param>
    '''<param name="hIBExemptStopDate5">Initial value of the HIBExemptStopDate5 property.</param>
    '''<param name="hIBExemptReason5">Initial value of the HIBExemptReason5 property.</param>
    '''<param name="immunizationIDDTP7">Initial value of the ImmunizationIDDTP7 property.</param>
    '''<param name="immunizationIDHepA3">Initial value of the ImmunizationIDHepA3 property.</param>
    '''<param name="immunizationIDHepB4">Initial value of the ImmunizationIDHepB4 property.</param>
    '''<param name="immunizationIDHIB5">Initial value of the ImmunizationIDHIB5 property.</param>
    '''<param name="immunizationIDMMR3">Initial value of the ImmunizationIDMMR3 property.</param>
    '''<param name="immunizationIDP6">Initial value of the ImmunizationIDP6 property.</param>
    '''<param name="immunizationIDVar3">Initial value of the ImmunizationIDVar3 property.</param>
    '''<param name="mMRDate3">Initial value of the MMRDate3 property.</param>
    '''<param name="mMRExemptReason3">Initial value of the MMRExemptReason3 property.</param>
    '''<param name="mMRExemptStopDate3">Initial value of the MMRExemptStopDate3 property.</param>
    '''<param name="polioDate6">Initial value of the PolioDate6 property.</param>
    '''<param name="polioExemptReason6">Initial value of the PolioExemptReason6 property.</param>
    '''<param name="polioExemptStopDate6">Initial value of the PolioExemptStopDate6 property.</param>
    '''<param name="varDate3">Initial value of the VarDate3 property.</param>
    '''<param name="varExemptReason3">Initial value of the VarExemptReason3 property.</param>
    '''<param name="varExemptStopDate3">Initial value of the VarExemptStopDate3 property.</param>
    Public Shared Function CreateChildRequiredImmunization(ByVal immunizationIDP1 As Global.System.Int32, ByVal polioDate1 As Global.System.DateTime, ByVal polioExemptReason1 As Global.System.Byte, ByVal polioNotes1 As Global.System.String, ByVal immunizationIDP2 As Global.System.Int32, ByVal immunizationIDP3 As Global.System.Int32, ByVal immunizationIDP4 As Global.System.Int32, ByVal polioDate2 As Global.System.DateTime, ByVal polioDate3 As Global.System.DateTime, ByVal polioDate4 As Global.System.DateTime, ByVal polioExemptReason2 As Global.System.Byte, ByVal polioExemptReason3 As Global.System.Byte, ByVal polioExemptReason4 As Global.System.Byte, ByVal polioNotes2 As Global.System.String, ByVal polioNotes3 As Global.System.String, ByVal polioNotes4 As Global.System.String, ByVal immunizationIDDTP1 As Global.System.Int32, ByVal immunizationIDDTP2 As Global.System.Int32, ByVal immunizationIDDTP3 As Global.System.Int32, ByVal immunizationIDDTP4 As Global.System.Int32, ByVal immunizationIDDTP5 As Global.System.Int32, ByVal dTPDate1 As Global.System.DateTime, ByVal dTPDate2 As Global.System.DateTime, ByVal dTPDate3 As Global.System.DateTime, ByVal dTPDate4 As Global.System.DateTime, ByVal dTPDate5 As Global.System.DateTime, ByVal dTPExemptReason1 As Global.System.Byte, ByVal dTPExemptReason2 As Global.System.Byte, ByVal dTPExemptReason3 As Global.System.Byte, ByVal dTPExemptReason4 As Global.System.Byte, ByVal dTPExemptReason5 As Global.System.Byte, ByVal dTPNotes1 As Global.System.String, ByVal dTPNotes2 As Global.System.String, ByVal dTPNotes3 As Global.System.String, ByVal dTPNotes4 As Global.System.String, ByVal dTPNotes5 As Global.System.String, ByVal immunizationIDHIB1 As Global.System.Int32, ByVal immunizationIDHIB2 As Global.System.Int32, ByVal immunizationIDHIB3 As Global.System.Int32, ByVal immunizationIDHIB4 As Global.System.Int32, ByVal hIBDate1 As Global.System.DateTime, ByVal hIBDate2 As Global.System.DateTime, ByVal hIBDate3 As Global.System.DateTime, ByVal hIBDate4 As Global.System.DateTime, ByVal hIBExemptReason1 As Global.System.Byte, ByVal hIBExemptReason2 As Global.System.Byte, ByVal hIBExemptReason3 As Global.System.Byte, ByVal hIBExemptReason4 As Global.System.Byte, ByVal hIBNotes1 As Global.System.String, ByVal hIBNotes2 As Global.System.String, ByVal hIBNotes3 As Global.System.String, ByVal hIBNotes4 As Global.System.String, ByVal immunizationIDMMR1 As Global.System.Int32, ByVal immunizationIDMMR2 As Global.System.Int32, ByVal mMRDate1 As Global.System.DateTime, ByVal mMRDate2 As Global.System.DateTime, ByVal mMRExemptReason1 As Global.System.Byte, ByVal mMRExemptReason2 As Global.System.Byte, ByVal mMRNotes1 As Global.System.String, ByVal mMRNotes2 As Global.System.String, ByVal immunizationIDHepB1 As Global.System.Int32, ByVal immunizationIDHepB2 As Global.System.Int32, ByVal immunizationIDHepB3 As Global.System.Int32, ByVal hepBDate1 As Global.System.DateTime, ByVal hepBDate2 As Global.System.DateTime, ByVal hepBDate3 As Global.System.DateTime, ByVal hepBExemptReason1 As Global.System.Byte, ByVal hepBExemptReason2 As Global.System.Byte, ByVal hepBExemptReason3 As Global.System.Byte, ByVal hepBNotes1 As Global.System.String, ByVal hepBNotes2 As Global.System.String, ByVal hepBNotes3 As Global.System.String, ByVal id As Global.System.Int32, ByVal name As Global.System.String, ByVal hepBDate4 As Global.System.DateTime, ByVal hepADate1 As Global.System.DateTime, ByVal hepADate2 As Global.System.DateTime, ByVal hepAExemptReason1 As Global.System.Byte, ByVal hepAExemptReason2 As Global.System.Byte, ByVal hepANotes1 As Global.System.String, ByVal hepANotes2 As Global.System.String, ByVal immunizationIDHepA1 As Global.System.Int32, ByVal immunizationIDHepA2 As Global.System.Int32, ByVal immunizationIDVar1 As Global.System.Int32, ByVal immunizationIDVar2 As Global.System.Int32, ByVal varDate1 As Global.System.DateTime, ByVal varDate2 As Global.System.DateTime, ByVal varExemptReason1 As Global.System.Byte, ByVal varExemptReason2 As Global.System.Byte, ByVal varNotes1 As Global.System.String, ByVal varNotes2 As Global.System.String, ByVal dTPDate6 As Global.System.DateTime, ByVal dTPExemptReason6 As Global.System.Byte, ByVal dTPNotes6 As Global.System.String, ByVal immunizationIDDTP6 As Global.System.Int32, ByVal immunizationIDP5 As Global.System.Int32, ByVal polioDate5 As Global.System.DateTime, ByVal polioExemptReason5 As Global.System.Byte, ByVal polioNotes5 As Global.System.String, ByVal dTPDate7 As Global.System.DateTime, ByVal dTPExemptStopDate7 As Global.System.DateTime, ByVal dTPExemptReason7 As Global.System.Byte, ByVal hepADate3 As Global.System.DateTime, ByVal hepAExemptReason3 As Global.System.Byte, ByVal hepAExemptStopDate3 As Global.System.DateTime, ByVal hepBExemptReason4 As Global.System.Byte, ByVal hepBExemptStopDate4 As Global.System.DateTime, ByVal hIBDate5 As Global.System.DateTime, ByVal hIBExemptStopDate5 As Global.System.DateTime, ByVal hIBExemptReason5 As Global.System.Byte, ByVal immunizationIDDTP7 As Global.System.Int32, ByVal immunizationIDHepA3 As Global.System.Int32, ByVal immunizationIDHepB4 As Global.System.Int32, ByVal immunizationIDHIB5 As Global.System.Int32, ByVal immunizationIDMMR3 As Global.System.Int32, ByVal immunizationIDP6 As Global.System.Int32, ByVal immunizationIDVar3 As Global.System.Int32, ByVal mMRDate3 As Global.System.DateTime, ByVal mMRExemptReason3 As Global.System.Byte, ByVal mMRExemptStopDate3 As Global.System.DateTime, ByVal polioDate6 As Global.System.DateTime, ByVal polioExemptReason6 As Global.System.Byte, ByVal polioExemptStopDate6 As Global.System.DateTime, ByVal varDate3 As Global.System.DateTime, ByVal varExemptReason3 As Global.System.Byte, ByVal varExemptStopDate3 As Global.System.DateTime) As ChildRequiredImmunization
        Dim childRequiredImmunization As ChildRequiredImmunization = New ChildRequiredImmunization()
        childRequiredImmunization.ImmunizationIDP1 = immunizationIDP1
        childRequiredImmunization.PolioDate1 = polioDate1
        childRequiredImmunization.PolioExemptReason1 = polioExemptReason1
        childRequiredImmunization.PolioNotes1 = polioNotes1
        childRequiredImmunization.ImmunizationIDP2 = immunizationIDP2
        childRequiredImmunization.ImmunizationIDP3 = immunizationIDP3
        childRequiredImmunization.ImmunizationIDP4 = immunizationIDP4
        childRequiredImmunization.PolioDate2 = polioDate2
        childRequiredImmunization.PolioDate3 = polioDate3
        childRequiredImmunization.PolioDate4 = polioDate4
        childRequiredImmunization.PolioExemptReason2 = polioExemptReason2
        childRequiredImmunization.PolioExemptReason3 = polioExemptReason3
        childRequiredImmunization.PolioExemptReason4 = polioExemptReason4
        childRequiredImmunization.PolioNotes2 = polioNotes2
        childRequiredImmunization.PolioNotes3 = polioNotes3
        childRequiredImmunization.PolioNotes4 = polioNotes4
        childRequiredImmunization.ImmunizationIDDTP1 = immunizationIDDTP1
        childRequiredImmunization.ImmunizationIDDTP2 = immunizationIDDTP2
        childRequiredImmunization.ImmunizationIDDTP3 = immunizationIDDTP3
        childRequiredImmunization.ImmunizationIDDTP4 = immunizationIDDTP4
        childRequiredImmunization.ImmunizationIDDTP5 = immunizationIDDTP5
        childRequiredImmunization.DTPDate1 = dTPDate1
        childRequiredImmunization.DTPDate2 = dTPDate2
        childRequiredImmunization.DTPDate3 = dTPDate3
        childRequiredImmunization.DTPDate4 = dTPDate4
        childRequiredImmunization.DTPDate5 = dTPDate5
        childRequiredImmunization.DTPExemptReason1 = dTPExemptReason1
        childRequiredImmunization.DTPExemptReason2 = dTPExemptReason2
        childRequiredImmunization.DTPExemptReason3 = dTPExemptReason3
        childRequiredImmunization.DTPExemptReason4 = dTPExemptReason4
        childRequiredImmunization.DTPExemptReason5 = dTPExemptReason5
        childRequiredImmunization.DTPNotes1 = dTPNotes1
        childRequiredImmunization.DTPNotes2 = dTPNotes2
        childRequiredImmunization.DTPNotes3 = dTPNotes3
        childRequiredImmunization.DTPNotes4 = dTPNotes4
        childRequiredImmunization.DTPNotes5 = dTPNotes5
        childRequiredImmunization.ImmunizationIDHIB1 = immunizationIDHIB1
        childRequiredImmunization.ImmunizationIDHIB2 = immunizationIDHIB2
        childRequiredImmunization.ImmunizationIDHIB3 = immunizationIDHIB3
        childRequiredImmunization.ImmunizationIDHIB4 = immunizationIDHIB4
        childRequiredImmunization.HIBDate1 = hIBDate1
        childRequiredImmunization.HIBDate2 = hIBDate2
        childRequiredImmunization.HIBDate3 = hIBDate3
        childRequiredImmunization.HIBDate4 = hIBDate4
        childRequiredImmunization.HIBExemptReason1 = hIBExemptReason1
        childRequiredImmunization.HIBExemptReason2 = hIBExemptReason2
        childRequiredImmunization.HIBExemptReason3 = hIBExemptReason3
        childRequiredImmunization.HIBExemptReason4 = hIBExemptReason4
        childRequiredImmunization.HIBNotes1 = hIBNotes1
        childRequiredImmunization.HIBNotes2 = hIBNotes2
        childRequiredImmunization.HIBNotes3 = hIBNotes3
        childRequiredImmunization.HIBNotes4 = hIBNotes4
        childRequiredImmunization.ImmunizationIDMMR1 = immunizationIDMMR1
        childRequiredImmunization.ImmunizationIDMMR2 = immunizationIDMMR2
        childRequiredImmunization.MMRDate1 = mMRDate1
        childRequiredImmunization.MMRDate2 = mMRDate2
        childRequiredImmunization.MMRExemptReason1 = mMRExemptReason1
        childRequiredImmunization.MMRExemptReason2 = mMRExemptReason2
        childRequiredImmunization.MMRNotes1 = mMRNotes1
        childRequiredImmunization.MMRNotes2 = mMRNotes2
        childRequiredImmunization.ImmunizationIDHepB1 = immunizationIDHepB1
        childRequiredImmunization.ImmunizationIDHepB2 = immunizationIDHepB2
        childRequiredImmunization.ImmunizationIDHepB3 = immunizationIDHepB3
        childRequiredImmunization.HepBDate1 = hepBDate1
        childRequiredImmunization.HepBDate2 = hepBDate2
        childRequiredImmunization.HepBDate3 = hepBDate3
        childRequiredImmunization.HepBExemptReason1 = hepBExemptReason1
        childRequiredImmunization.HepBExemptReason2 = hepBExemptReason2
        childRequiredImmunization.HepBExemptReason3 = hepBExemptReason3
        childRequiredImmunization.HepBNotes1 = hepBNotes1
        childRequiredImmunization.HepBNotes2 = hepBNotes2
        childRequiredImmunization.HepBNotes3 = hepBNotes3
        childRequiredImmunization.ID = id
        childRequiredImmunization.Name = name
        childRequiredImmunization.HepBDate4 = hepBDate4
        childRequiredImmunization.HepADate1 = hepADate1
        childRequiredImmunization.HepADate2 = hepADate2
        childRequiredImmunization.HepAExemptReason1 = hepAExemptReason1
        childRequiredImmunization.HepAExemptReason2 = hepAExemptReason2
        childRequiredImmunization.HepANotes1 = hepANotes1
        childRequiredImmunization.HepANotes2 = hepANotes2
        childRequiredImmunization.ImmunizationIDHepA1 = immunizationIDHepA1
        childRequiredImmunization.ImmunizationIDHepA2 = immunizationIDHepA2
        childRequiredImmunization.ImmunizationIDVar1 = immunizationIDVar1
        childRequiredImmunization.ImmunizationIDVar2 = immunizationIDVar2
        childRequiredImmunization.VarDate1 = varDate1
        childRequiredImmunization.VarDate2 = varDate2
        childRequiredImmunization.VarExemptReason1 = varExemptReason1
        childRequiredImmunization.VarExemptReason2 = varExemptReason2
        childRequiredImmunization.VarNotes1 = varNotes1
        childRequiredImmunization.VarNotes2 = varNotes2
        childRequiredImmunization.DTPDate6 = dTPDate6
        childRequiredImmunization.DTPExemptReason6 = dTPExemptReason6
        childRequiredImmunization.DTPNotes6 = dTPNotes6
        childRequiredImmunization.ImmunizationIDDTP6 = immunizationIDDTP6
        childRequiredImmunization.ImmunizationIDP5 = immunizationIDP5
        childRequiredImmunization.PolioDate5 = polioDate5
        childRequiredImmunization.PolioExemptReason5 = polioExemptReason5
        childRequiredImmunization.PolioNotes5 = polioNotes5
        childRequiredImmunization.DTPDate7 = dTPDate7
        childRequiredImmunization.DTPExemptStopDate7 = dTPExemptStopDate7
        childRequiredImmunization.DTPExemptReason7 = dTPExemptReason7
        childRequiredImmunization.HepADate3 = hepADate3
        childRequiredImmunization.HepAExemptReason3 = hepAExemptReason3
        childRequiredImmunization.HepAExemptStopDate3 = hepAExemptStopDate3
        childRequiredImmunization.HepBExemptReason4 = hepBExemptReason4
        childRequiredImmunization.HepBExemptStopDate4 = hepBExemptStopDate4
        childRequiredImmunization.HIBDate5 = hIBDate5
        childRequiredImmunization.HIBExemptStopDate5 = hIBExemptStopDate5
        childRequiredImmunization.HIBExemptReason5 = hIBExemptReason5
        childRequiredImmunization.ImmunizationIDDTP7 = immunizationIDDTP7
        childRequiredImmunization.ImmunizationIDHepA3 = immunizationIDHepA3
        childRequiredImmunization.ImmunizationIDHepB4 = immunizationIDHepB4
        childRequiredImmunization.ImmunizationIDHIB5 = immunizationIDHIB5
        childRequiredImmunization.ImmunizationIDMMR3 = immunizationIDMMR3
        childRequiredImmunization.ImmunizationIDP6 = immunizationIDP6
        childRequiredImmunization.ImmunizationIDVar3 = immunizationIDVar3
        childRequiredImmunization.MMRDate3 = mMRDate3
        childRequiredImmunization.MMRExemptReason3 = mMRExemptReason3
        childRequiredImmunization.MMRExemptStopDate3 = mMRExemptStopDate3
        childRequiredImmunization.PolioDate6 = polioDate6
        childRequiredImmunization.PolioExemptReason6 = polioExemptReason6
        childRequiredImmunization.PolioExemptStopDate6 = polioExemptStopDate6
        childRequiredImmunization.VarDate3 = varDate3
        childRequiredImmunization.VarExemptReason3 = varExemptReason3
        childRequiredImmunization.VarExemptStopDate3 = varExemptStopDate3
        Return childRequiredImmunization
    End Function
    
    #End Region
    
    #Region "Complex Type Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDP1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDP1
        End Get
        Set
            Me.OnImmunizationIDP1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDP1")
            Me._ImmunizationIDP1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDP1")
            Me.OnImmunizationIDP1Changed
        End Set
    End Property
    Private _ImmunizationIDP1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDP1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDP1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioDate1 As Global.System.DateTime
        Get
            Return Me._PolioDate1
        End Get
        Set
            Me.OnPolioDate1Changing(value)
            Me.ReportPropertyChanging("PolioDate1")
            Me._PolioDate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioDate1")
            Me.OnPolioDate1Changed
        End Set
    End Property
    Private _PolioDate1 As Global.System.DateTime
    Partial Private Sub OnPolioDate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioDate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptReason1 As Global.System.Byte
        Get
            Return Me._PolioExemptReason1
        End Get
        Set
            Me.OnPolioExemptReason1Changing(value)
            Me.ReportPropertyChanging("PolioExemptReason1")
            Me._PolioExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptReason1")
            Me.OnPolioExemptReason1Changed
        End Set
    End Property
    Private _PolioExemptReason1 As Global.System.Byte
    Partial Private Sub OnPolioExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnPolioExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioNotes1 As Global.System.String
        Get
            Return Me._PolioNotes1
        End Get
        Set
            Me.OnPolioNotes1Changing(value)
            Me.ReportPropertyChanging("PolioNotes1")
            Me._PolioNotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PolioNotes1")
            Me.OnPolioNotes1Changed
        End Set
    End Property
    Private _PolioNotes1 As Global.System.String
    Partial Private Sub OnPolioNotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnPolioNotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDP2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDP2
        End Get
        Set
            Me.OnImmunizationIDP2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDP2")
            Me._ImmunizationIDP2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDP2")
            Me.OnImmunizationIDP2Changed
        End Set
    End Property
    Private _ImmunizationIDP2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDP2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDP2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDP3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDP3
        End Get
        Set
            Me.OnImmunizationIDP3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDP3")
            Me._ImmunizationIDP3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDP3")
            Me.OnImmunizationIDP3Changed
        End Set
    End Property
    Private _ImmunizationIDP3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDP3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDP3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDP4 As Global.System.Int32
        Get
            Return Me._ImmunizationIDP4
        End Get
        Set
            Me.OnImmunizationIDP4Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDP4")
            Me._ImmunizationIDP4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDP4")
            Me.OnImmunizationIDP4Changed
        End Set
    End Property
    Private _ImmunizationIDP4 As Global.System.Int32
    Partial Private Sub OnImmunizationIDP4Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDP4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioDate2 As Global.System.DateTime
        Get
            Return Me._PolioDate2
        End Get
        Set
            Me.OnPolioDate2Changing(value)
            Me.ReportPropertyChanging("PolioDate2")
            Me._PolioDate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioDate2")
            Me.OnPolioDate2Changed
        End Set
    End Property
    Private _PolioDate2 As Global.System.DateTime
    Partial Private Sub OnPolioDate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioDate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioDate3 As Global.System.DateTime
        Get
            Return Me._PolioDate3
        End Get
        Set
            Me.OnPolioDate3Changing(value)
            Me.ReportPropertyChanging("PolioDate3")
            Me._PolioDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioDate3")
            Me.OnPolioDate3Changed
        End Set
    End Property
    Private _PolioDate3 As Global.System.DateTime
    Partial Private Sub OnPolioDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioDate4 As Global.System.DateTime
        Get
            Return Me._PolioDate4
        End Get
        Set
            Me.OnPolioDate4Changing(value)
            Me.ReportPropertyChanging("PolioDate4")
            Me._PolioDate4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioDate4")
            Me.OnPolioDate4Changed
        End Set
    End Property
    Private _PolioDate4 As Global.System.DateTime
    Partial Private Sub OnPolioDate4Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioDate4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptReason2 As Global.System.Byte
        Get
            Return Me._PolioExemptReason2
        End Get
        Set
            Me.OnPolioExemptReason2Changing(value)
            Me.ReportPropertyChanging("PolioExemptReason2")
            Me._PolioExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptReason2")
            Me.OnPolioExemptReason2Changed
        End Set
    End Property
    Private _PolioExemptReason2 As Global.System.Byte
    Partial Private Sub OnPolioExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnPolioExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptReason3 As Global.System.Byte
        Get
            Return Me._PolioExemptReason3
        End Get
        Set
            Me.OnPolioExemptReason3Changing(value)
            Me.ReportPropertyChanging("PolioExemptReason3")
            Me._PolioExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptReason3")
            Me.OnPolioExemptReason3Changed
        End Set
    End Property
    Private _PolioExemptReason3 As Global.System.Byte
    Partial Private Sub OnPolioExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnPolioExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptReason4 As Global.System.Byte
        Get
            Return Me._PolioExemptReason4
        End Get
        Set
            Me.OnPolioExemptReason4Changing(value)
            Me.ReportPropertyChanging("PolioExemptReason4")
            Me._PolioExemptReason4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptReason4")
            Me.OnPolioExemptReason4Changed
        End Set
    End Property
    Private _PolioExemptReason4 As Global.System.Byte
    Partial Private Sub OnPolioExemptReason4Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnPolioExemptReason4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioNotes2 As Global.System.String
        Get
            Return Me._PolioNotes2
        End Get
        Set
            Me.OnPolioNotes2Changing(value)
            Me.ReportPropertyChanging("PolioNotes2")
            Me._PolioNotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PolioNotes2")
            Me.OnPolioNotes2Changed
        End Set
    End Property
    Private _PolioNotes2 As Global.System.String
    Partial Private Sub OnPolioNotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnPolioNotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioNotes3 As Global.System.String
        Get
            Return Me._PolioNotes3
        End Get
        Set
            Me.OnPolioNotes3Changing(value)
            Me.ReportPropertyChanging("PolioNotes3")
            Me._PolioNotes3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PolioNotes3")
            Me.OnPolioNotes3Changed
        End Set
    End Property
    Private _PolioNotes3 As Global.System.String
    Partial Private Sub OnPolioNotes3Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnPolioNotes3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioNotes4 As Global.System.String
        Get
            Return Me._PolioNotes4
        End Get
        Set
            Me.OnPolioNotes4Changing(value)
            Me.ReportPropertyChanging("PolioNotes4")
            Me._PolioNotes4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PolioNotes4")
            Me.OnPolioNotes4Changed
        End Set
    End Property
    Private _PolioNotes4 As Global.System.String
    Partial Private Sub OnPolioNotes4Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnPolioNotes4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP1
        End Get
        Set
            Me.OnImmunizationIDDTP1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP1")
            Me._ImmunizationIDDTP1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP1")
            Me.OnImmunizationIDDTP1Changed
        End Set
    End Property
    Private _ImmunizationIDDTP1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP2
        End Get
        Set
            Me.OnImmunizationIDDTP2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP2")
            Me._ImmunizationIDDTP2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP2")
            Me.OnImmunizationIDDTP2Changed
        End Set
    End Property
    Private _ImmunizationIDDTP2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP3
        End Get
        Set
            Me.OnImmunizationIDDTP3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP3")
            Me._ImmunizationIDDTP3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP3")
            Me.OnImmunizationIDDTP3Changed
        End Set
    End Property
    Private _ImmunizationIDDTP3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP4 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP4
        End Get
        Set
            Me.OnImmunizationIDDTP4Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP4")
            Me._ImmunizationIDDTP4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP4")
            Me.OnImmunizationIDDTP4Changed
        End Set
    End Property
    Private _ImmunizationIDDTP4 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP4Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP5 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP5
        End Get
        Set
            Me.OnImmunizationIDDTP5Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP5")
            Me._ImmunizationIDDTP5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP5")
            Me.OnImmunizationIDDTP5Changed
        End Set
    End Property
    Private _ImmunizationIDDTP5 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP5Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate1 As Global.System.DateTime
        Get
            Return Me._DTPDate1
        End Get
        Set
            Me.OnDTPDate1Changing(value)
            Me.ReportPropertyChanging("DTPDate1")
            Me._DTPDate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate1")
            Me.OnDTPDate1Changed
        End Set
    End Property
    Private _DTPDate1 As Global.System.DateTime
    Partial Private Sub OnDTPDate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate2 As Global.System.DateTime
        Get
            Return Me._DTPDate2
        End Get
        Set
            Me.OnDTPDate2Changing(value)
            Me.ReportPropertyChanging("DTPDate2")
            Me._DTPDate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate2")
            Me.OnDTPDate2Changed
        End Set
    End Property
    Private _DTPDate2 As Global.System.DateTime
    Partial Private Sub OnDTPDate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate3 As Global.System.DateTime
        Get
            Return Me._DTPDate3
        End Get
        Set
            Me.OnDTPDate3Changing(value)
            Me.ReportPropertyChanging("DTPDate3")
            Me._DTPDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate3")
            Me.OnDTPDate3Changed
        End Set
    End Property
    Private _DTPDate3 As Global.System.DateTime
    Partial Private Sub OnDTPDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate4 As Global.System.DateTime
        Get
            Return Me._DTPDate4
        End Get
        Set
            Me.OnDTPDate4Changing(value)
            Me.ReportPropertyChanging("DTPDate4")
            Me._DTPDate4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate4")
            Me.OnDTPDate4Changed
        End Set
    End Property
    Private _DTPDate4 As Global.System.DateTime
    Partial Private Sub OnDTPDate4Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate5 As Global.System.DateTime
        Get
            Return Me._DTPDate5
        End Get
        Set
            Me.OnDTPDate5Changing(value)
            Me.ReportPropertyChanging("DTPDate5")
            Me._DTPDate5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate5")
            Me.OnDTPDate5Changed
        End Set
    End Property
    Private _DTPDate5 As Global.System.DateTime
    Partial Private Sub OnDTPDate5Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason1 As Global.System.Byte
        Get
            Return Me._DTPExemptReason1
        End Get
        Set
            Me.OnDTPExemptReason1Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason1")
            Me._DTPExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason1")
            Me.OnDTPExemptReason1Changed
        End Set
    End Property
    Private _DTPExemptReason1 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason2 As Global.System.Byte
        Get
            Return Me._DTPExemptReason2
        End Get
        Set
            Me.OnDTPExemptReason2Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason2")
            Me._DTPExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason2")
            Me.OnDTPExemptReason2Changed
        End Set
    End Property
    Private _DTPExemptReason2 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason3 As Global.System.Byte
        Get
            Return Me._DTPExemptReason3
        End Get
        Set
            Me.OnDTPExemptReason3Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason3")
            Me._DTPExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason3")
            Me.OnDTPExemptReason3Changed
        End Set
    End Property
    Private _DTPExemptReason3 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason4 As Global.System.Byte
        Get
            Return Me._DTPExemptReason4
        End Get
        Set
            Me.OnDTPExemptReason4Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason4")
            Me._DTPExemptReason4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason4")
            Me.OnDTPExemptReason4Changed
        End Set
    End Property
    Private _DTPExemptReason4 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason4Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason5 As Global.System.Byte
        Get
            Return Me._DTPExemptReason5
        End Get
        Set
            Me.OnDTPExemptReason5Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason5")
            Me._DTPExemptReason5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason5")
            Me.OnDTPExemptReason5Changed
        End Set
    End Property
    Private _DTPExemptReason5 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason5Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPNotes1 As Global.System.String
        Get
            Return Me._DTPNotes1
        End Get
        Set
            Me.OnDTPNotes1Changing(value)
            Me.ReportPropertyChanging("DTPNotes1")
            Me._DTPNotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DTPNotes1")
            Me.OnDTPNotes1Changed
        End Set
    End Property
    Private _DTPNotes1 As Global.System.String
    Partial Private Sub OnDTPNotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnDTPNotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPNotes2 As Global.System.String
        Get
            Return Me._DTPNotes2
        End Get
        Set
            Me.OnDTPNotes2Changing(value)
            Me.ReportPropertyChanging("DTPNotes2")
            Me._DTPNotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DTPNotes2")
            Me.OnDTPNotes2Changed
        End Set
    End Property
    Private _DTPNotes2 As Global.System.String
    Partial Private Sub OnDTPNotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnDTPNotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPNotes3 As Global.System.String
        Get
            Return Me._DTPNotes3
        End Get
        Set
            Me.OnDTPNotes3Changing(value)
            Me.ReportPropertyChanging("DTPNotes3")
            Me._DTPNotes3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DTPNotes3")
            Me.OnDTPNotes3Changed
        End Set
    End Property
    Private _DTPNotes3 As Global.System.String
    Partial Private Sub OnDTPNotes3Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnDTPNotes3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPNotes4 As Global.System.String
        Get
            Return Me._DTPNotes4
        End Get
        Set
            Me.OnDTPNotes4Changing(value)
            Me.ReportPropertyChanging("DTPNotes4")
            Me._DTPNotes4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DTPNotes4")
            Me.OnDTPNotes4Changed
        End Set
    End Property
    Private _DTPNotes4 As Global.System.String
    Partial Private Sub OnDTPNotes4Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnDTPNotes4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPNotes5 As Global.System.String
        Get
            Return Me._DTPNotes5
        End Get
        Set
            Me.OnDTPNotes5Changing(value)
            Me.ReportPropertyChanging("DTPNotes5")
            Me._DTPNotes5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DTPNotes5")
            Me.OnDTPNotes5Changed
        End Set
    End Property
    Private _DTPNotes5 As Global.System.String
    Partial Private Sub OnDTPNotes5Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnDTPNotes5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHIB1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHIB1
        End Get
        Set
            Me.OnImmunizationIDHIB1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHIB1")
            Me._ImmunizationIDHIB1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHIB1")
            Me.OnImmunizationIDHIB1Changed
        End Set
    End Property
    Private _ImmunizationIDHIB1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHIB1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHIB1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHIB2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHIB2
        End Get
        Set
            Me.OnImmunizationIDHIB2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHIB2")
            Me._ImmunizationIDHIB2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHIB2")
            Me.OnImmunizationIDHIB2Changed
        End Set
    End Property
    Private _ImmunizationIDHIB2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHIB2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHIB2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHIB3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHIB3
        End Get
        Set
            Me.OnImmunizationIDHIB3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHIB3")
            Me._ImmunizationIDHIB3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHIB3")
            Me.OnImmunizationIDHIB3Changed
        End Set
    End Property
    Private _ImmunizationIDHIB3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHIB3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHIB3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHIB4 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHIB4
        End Get
        Set
            Me.OnImmunizationIDHIB4Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHIB4")
            Me._ImmunizationIDHIB4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHIB4")
            Me.OnImmunizationIDHIB4Changed
        End Set
    End Property
    Private _ImmunizationIDHIB4 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHIB4Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHIB4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBDate1 As Global.System.DateTime
        Get
            Return Me._HIBDate1
        End Get
        Set
            Me.OnHIBDate1Changing(value)
            Me.ReportPropertyChanging("HIBDate1")
            Me._HIBDate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBDate1")
            Me.OnHIBDate1Changed
        End Set
    End Property
    Private _HIBDate1 As Global.System.DateTime
    Partial Private Sub OnHIBDate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHIBDate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBDate2 As Global.System.DateTime
        Get
            Return Me._HIBDate2
        End Get
        Set
            Me.OnHIBDate2Changing(value)
            Me.ReportPropertyChanging("HIBDate2")
            Me._HIBDate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBDate2")
            Me.OnHIBDate2Changed
        End Set
    End Property
    Private _HIBDate2 As Global.System.DateTime
    Partial Private Sub OnHIBDate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHIBDate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBDate3 As Global.System.DateTime
        Get
            Return Me._HIBDate3
        End Get
        Set
            Me.OnHIBDate3Changing(value)
            Me.ReportPropertyChanging("HIBDate3")
            Me._HIBDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBDate3")
            Me.OnHIBDate3Changed
        End Set
    End Property
    Private _HIBDate3 As Global.System.DateTime
    Partial Private Sub OnHIBDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHIBDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBDate4 As Global.System.DateTime
        Get
            Return Me._HIBDate4
        End Get
        Set
            Me.OnHIBDate4Changing(value)
            Me.ReportPropertyChanging("HIBDate4")
            Me._HIBDate4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBDate4")
            Me.OnHIBDate4Changed
        End Set
    End Property
    Private _HIBDate4 As Global.System.DateTime
    Partial Private Sub OnHIBDate4Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHIBDate4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBExemptReason1 As Global.System.Byte
        Get
            Return Me._HIBExemptReason1
        End Get
        Set
            Me.OnHIBExemptReason1Changing(value)
            Me.ReportPropertyChanging("HIBExemptReason1")
            Me._HIBExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBExemptReason1")
            Me.OnHIBExemptReason1Changed
        End Set
    End Property
    Private _HIBExemptReason1 As Global.System.Byte
    Partial Private Sub OnHIBExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHIBExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBExemptReason2 As Global.System.Byte
        Get
            Return Me._HIBExemptReason2
        End Get
        Set
            Me.OnHIBExemptReason2Changing(value)
            Me.ReportPropertyChanging("HIBExemptReason2")
            Me._HIBExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBExemptReason2")
            Me.OnHIBExemptReason2Changed
        End Set
    End Property
    Private _HIBExemptReason2 As Global.System.Byte
    Partial Private Sub OnHIBExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHIBExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBExemptReason3 As Global.System.Byte
        Get
            Return Me._HIBExemptReason3
        End Get
        Set
            Me.OnHIBExemptReason3Changing(value)
            Me.ReportPropertyChanging("HIBExemptReason3")
            Me._HIBExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBExemptReason3")
            Me.OnHIBExemptReason3Changed
        End Set
    End Property
    Private _HIBExemptReason3 As Global.System.Byte
    Partial Private Sub OnHIBExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHIBExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBExemptReason4 As Global.System.Byte
        Get
            Return Me._HIBExemptReason4
        End Get
        Set
            Me.OnHIBExemptReason4Changing(value)
            Me.ReportPropertyChanging("HIBExemptReason4")
            Me._HIBExemptReason4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBExemptReason4")
            Me.OnHIBExemptReason4Changed
        End Set
    End Property
    Private _HIBExemptReason4 As Global.System.Byte
    Partial Private Sub OnHIBExemptReason4Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHIBExemptReason4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBNotes1 As Global.System.String
        Get
            Return Me._HIBNotes1
        End Get
        Set
            Me.OnHIBNotes1Changing(value)
            Me.ReportPropertyChanging("HIBNotes1")
            Me._HIBNotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HIBNotes1")
            Me.OnHIBNotes1Changed
        End Set
    End Property
    Private _HIBNotes1 As Global.System.String
    Partial Private Sub OnHIBNotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHIBNotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBNotes2 As Global.System.String
        Get
            Return Me._HIBNotes2
        End Get
        Set
            Me.OnHIBNotes2Changing(value)
            Me.ReportPropertyChanging("HIBNotes2")
            Me._HIBNotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HIBNotes2")
            Me.OnHIBNotes2Changed
        End Set
    End Property
    Private _HIBNotes2 As Global.System.String
    Partial Private Sub OnHIBNotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHIBNotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBNotes3 As Global.System.String
        Get
            Return Me._HIBNotes3
        End Get
        Set
            Me.OnHIBNotes3Changing(value)
            Me.ReportPropertyChanging("HIBNotes3")
            Me._HIBNotes3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HIBNotes3")
            Me.OnHIBNotes3Changed
        End Set
    End Property
    Private _HIBNotes3 As Global.System.String
    Partial Private Sub OnHIBNotes3Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHIBNotes3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBNotes4 As Global.System.String
        Get
            Return Me._HIBNotes4
        End Get
        Set
            Me.OnHIBNotes4Changing(value)
            Me.ReportPropertyChanging("HIBNotes4")
            Me._HIBNotes4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HIBNotes4")
            Me.OnHIBNotes4Changed
        End Set
    End Property
    Private _HIBNotes4 As Global.System.String
    Partial Private Sub OnHIBNotes4Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHIBNotes4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDMMR1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDMMR1
        End Get
        Set
            Me.OnImmunizationIDMMR1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDMMR1")
            Me._ImmunizationIDMMR1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDMMR1")
            Me.OnImmunizationIDMMR1Changed
        End Set
    End Property
    Private _ImmunizationIDMMR1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDMMR1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDMMR1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDMMR2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDMMR2
        End Get
        Set
            Me.OnImmunizationIDMMR2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDMMR2")
            Me._ImmunizationIDMMR2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDMMR2")
            Me.OnImmunizationIDMMR2Changed
        End Set
    End Property
    Private _ImmunizationIDMMR2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDMMR2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDMMR2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRDate1 As Global.System.DateTime
        Get
            Return Me._MMRDate1
        End Get
        Set
            Me.OnMMRDate1Changing(value)
            Me.ReportPropertyChanging("MMRDate1")
            Me._MMRDate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRDate1")
            Me.OnMMRDate1Changed
        End Set
    End Property
    Private _MMRDate1 As Global.System.DateTime
    Partial Private Sub OnMMRDate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnMMRDate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRDate2 As Global.System.DateTime
        Get
            Return Me._MMRDate2
        End Get
        Set
            Me.OnMMRDate2Changing(value)
            Me.ReportPropertyChanging("MMRDate2")
            Me._MMRDate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRDate2")
            Me.OnMMRDate2Changed
        End Set
    End Property
    Private _MMRDate2 As Global.System.DateTime
    Partial Private Sub OnMMRDate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnMMRDate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRExemptReason1 As Global.System.Byte
        Get
            Return Me._MMRExemptReason1
        End Get
        Set
            Me.OnMMRExemptReason1Changing(value)
            Me.ReportPropertyChanging("MMRExemptReason1")
            Me._MMRExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRExemptReason1")
            Me.OnMMRExemptReason1Changed
        End Set
    End Property
    Private _MMRExemptReason1 As Global.System.Byte
    Partial Private Sub OnMMRExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnMMRExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRExemptReason2 As Global.System.Byte
        Get
            Return Me._MMRExemptReason2
        End Get
        Set
            Me.OnMMRExemptReason2Changing(value)
            Me.ReportPropertyChanging("MMRExemptReason2")
            Me._MMRExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRExemptReason2")
            Me.OnMMRExemptReason2Changed
        End Set
    End Property
    Private _MMRExemptReason2 As Global.System.Byte
    Partial Private Sub OnMMRExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnMMRExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRNotes1 As Global.System.String
        Get
            Return Me._MMRNotes1
        End Get
        Set
            Me.OnMMRNotes1Changing(value)
            Me.ReportPropertyChanging("MMRNotes1")
            Me._MMRNotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("MMRNotes1")
            Me.OnMMRNotes1Changed
        End Set
    End Property
    Private _MMRNotes1 As Global.System.String
    Partial Private Sub OnMMRNotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnMMRNotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRNotes2 As Global.System.String
        Get
            Return Me._MMRNotes2
        End Get
        Set
            Me.OnMMRNotes2Changing(value)
            Me.ReportPropertyChanging("MMRNotes2")
            Me._MMRNotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("MMRNotes2")
            Me.OnMMRNotes2Changed
        End Set
    End Property
    Private _MMRNotes2 As Global.System.String
    Partial Private Sub OnMMRNotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnMMRNotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepB1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepB1
        End Get
        Set
            Me.OnImmunizationIDHepB1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepB1")
            Me._ImmunizationIDHepB1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepB1")
            Me.OnImmunizationIDHepB1Changed
        End Set
    End Property
    Private _ImmunizationIDHepB1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepB1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepB1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepB2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepB2
        End Get
        Set
            Me.OnImmunizationIDHepB2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepB2")
            Me._ImmunizationIDHepB2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepB2")
            Me.OnImmunizationIDHepB2Changed
        End Set
    End Property
    Private _ImmunizationIDHepB2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepB2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepB2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepB3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepB3
        End Get
        Set
            Me.OnImmunizationIDHepB3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepB3")
            Me._ImmunizationIDHepB3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepB3")
            Me.OnImmunizationIDHepB3Changed
        End Set
    End Property
    Private _ImmunizationIDHepB3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepB3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepB3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBDate1 As Global.System.DateTime
        Get
            Return Me._HepBDate1
        End Get
        Set
            Me.OnHepBDate1Changing(value)
            Me.ReportPropertyChanging("HepBDate1")
            Me._HepBDate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBDate1")
            Me.OnHepBDate1Changed
        End Set
    End Property
    Private _HepBDate1 As Global.System.DateTime
    Partial Private Sub OnHepBDate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepBDate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBDate2 As Global.System.DateTime
        Get
            Return Me._HepBDate2
        End Get
        Set
            Me.OnHepBDate2Changing(value)
            Me.ReportPropertyChanging("HepBDate2")
            Me._HepBDate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBDate2")
            Me.OnHepBDate2Changed
        End Set
    End Property
    Private _HepBDate2 As Global.System.DateTime
    Partial Private Sub OnHepBDate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepBDate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBDate3 As Global.System.DateTime
        Get
            Return Me._HepBDate3
        End Get
        Set
            Me.OnHepBDate3Changing(value)
            Me.ReportPropertyChanging("HepBDate3")
            Me._HepBDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBDate3")
            Me.OnHepBDate3Changed
        End Set
    End Property
    Private _HepBDate3 As Global.System.DateTime
    Partial Private Sub OnHepBDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepBDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBExemptReason1 As Global.System.Byte
        Get
            Return Me._HepBExemptReason1
        End Get
        Set
            Me.OnHepBExemptReason1Changing(value)
            Me.ReportPropertyChanging("HepBExemptReason1")
            Me._HepBExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBExemptReason1")
            Me.OnHepBExemptReason1Changed
        End Set
    End Property
    Private _HepBExemptReason1 As Global.System.Byte
    Partial Private Sub OnHepBExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepBExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBExemptReason2 As Global.System.Byte
        Get
            Return Me._HepBExemptReason2
        End Get
        Set
            Me.OnHepBExemptReason2Changing(value)
            Me.ReportPropertyChanging("HepBExemptReason2")
            Me._HepBExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBExemptReason2")
            Me.OnHepBExemptReason2Changed
        End Set
    End Property
    Private _HepBExemptReason2 As Global.System.Byte
    Partial Private Sub OnHepBExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepBExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBExemptReason3 As Global.System.Byte
        Get
            Return Me._HepBExemptReason3
        End Get
        Set
            Me.OnHepBExemptReason3Changing(value)
            Me.ReportPropertyChanging("HepBExemptReason3")
            Me._HepBExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBExemptReason3")
            Me.OnHepBExemptReason3Changed
        End Set
    End Property
    Private _HepBExemptReason3 As Global.System.Byte
    Partial Private Sub OnHepBExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepBExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBNotes1 As Global.System.String
        Get
            Return Me._HepBNotes1
        End Get
        Set
            Me.OnHepBNotes1Changing(value)
            Me.ReportPropertyChanging("HepBNotes1")
            Me._HepBNotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HepBNotes1")
            Me.OnHepBNotes1Changed
        End Set
    End Property
    Private _HepBNotes1 As Global.System.String
    Partial Private Sub OnHepBNotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHepBNotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBNotes2 As Global.System.String
        Get
            Return Me._HepBNotes2
        End Get
        Set
            Me.OnHepBNotes2Changing(value)
            Me.ReportPropertyChanging("HepBNotes2")
            Me._HepBNotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HepBNotes2")
            Me.OnHepBNotes2Changed
        End Set
    End Property
    Private _HepBNotes2 As Global.System.String
    Partial Private Sub OnHepBNotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHepBNotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBNotes3 As Global.System.String
        Get
            Return Me._HepBNotes3
        End Get
        Set
            Me.OnHepBNotes3Changing(value)
            Me.ReportPropertyChanging("HepBNotes3")
            Me._HepBNotes3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HepBNotes3")
            Me.OnHepBNotes3Changed
        End Set
    End Property
    Private _HepBNotes3 As Global.System.String
    Partial Private Sub OnHepBNotes3Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHepBNotes3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set
            Me.OnIDChanging(value)
            Me.ReportPropertyChanging("ID")
            Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
            Me.OnIDChanged
        End Set
    End Property
    Private _ID As Global.System.Int32
    Partial Private Sub OnIDChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me.OnNameChanging(value)
            Me.ReportPropertyChanging("Name")
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
            Me.OnNameChanged
        End Set
    End Property
    Private _Name As Global.System.String
    Partial Private Sub OnNameChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBDate4 As Global.System.DateTime
        Get
            Return Me._HepBDate4
        End Get
        Set
            Me.OnHepBDate4Changing(value)
            Me.ReportPropertyChanging("HepBDate4")
            Me._HepBDate4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBDate4")
            Me.OnHepBDate4Changed
        End Set
    End Property
    Private _HepBDate4 As Global.System.DateTime
    Partial Private Sub OnHepBDate4Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepBDate4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepADate1 As Global.System.DateTime
        Get
            Return Me._HepADate1
        End Get
        Set
            Me.OnHepADate1Changing(value)
            Me.ReportPropertyChanging("HepADate1")
            Me._HepADate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepADate1")
            Me.OnHepADate1Changed
        End Set
    End Property
    Private _HepADate1 As Global.System.DateTime
    Partial Private Sub OnHepADate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepADate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepADate2 As Global.System.DateTime
        Get
            Return Me._HepADate2
        End Get
        Set
            Me.OnHepADate2Changing(value)
            Me.ReportPropertyChanging("HepADate2")
            Me._HepADate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepADate2")
            Me.OnHepADate2Changed
        End Set
    End Property
    Private _HepADate2 As Global.System.DateTime
    Partial Private Sub OnHepADate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepADate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepAExemptReason1 As Global.System.Byte
        Get
            Return Me._HepAExemptReason1
        End Get
        Set
            Me.OnHepAExemptReason1Changing(value)
            Me.ReportPropertyChanging("HepAExemptReason1")
            Me._HepAExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepAExemptReason1")
            Me.OnHepAExemptReason1Changed
        End Set
    End Property
    Private _HepAExemptReason1 As Global.System.Byte
    Partial Private Sub OnHepAExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepAExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepAExemptReason2 As Global.System.Byte
        Get
            Return Me._HepAExemptReason2
        End Get
        Set
            Me.OnHepAExemptReason2Changing(value)
            Me.ReportPropertyChanging("HepAExemptReason2")
            Me._HepAExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepAExemptReason2")
            Me.OnHepAExemptReason2Changed
        End Set
    End Property
    Private _HepAExemptReason2 As Global.System.Byte
    Partial Private Sub OnHepAExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepAExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepANotes1 As Global.System.String
        Get
            Return Me._HepANotes1
        End Get
        Set
            Me.OnHepANotes1Changing(value)
            Me.ReportPropertyChanging("HepANotes1")
            Me._HepANotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HepANotes1")
            Me.OnHepANotes1Changed
        End Set
    End Property
    Private _HepANotes1 As Global.System.String
    Partial Private Sub OnHepANotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHepANotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepANotes2 As Global.System.String
        Get
            Return Me._HepANotes2
        End Get
        Set
            Me.OnHepANotes2Changing(value)
            Me.ReportPropertyChanging("HepANotes2")
            Me._HepANotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("HepANotes2")
            Me.OnHepANotes2Changed
        End Set
    End Property
    Private _HepANotes2 As Global.System.String
    Partial Private Sub OnHepANotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnHepANotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepA1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepA1
        End Get
        Set
            Me.OnImmunizationIDHepA1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepA1")
            Me._ImmunizationIDHepA1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepA1")
            Me.OnImmunizationIDHepA1Changed
        End Set
    End Property
    Private _ImmunizationIDHepA1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepA1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepA1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepA2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepA2
        End Get
        Set
            Me.OnImmunizationIDHepA2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepA2")
            Me._ImmunizationIDHepA2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepA2")
            Me.OnImmunizationIDHepA2Changed
        End Set
    End Property
    Private _ImmunizationIDHepA2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepA2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepA2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDVar1 As Global.System.Int32
        Get
            Return Me._ImmunizationIDVar1
        End Get
        Set
            Me.OnImmunizationIDVar1Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDVar1")
            Me._ImmunizationIDVar1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDVar1")
            Me.OnImmunizationIDVar1Changed
        End Set
    End Property
    Private _ImmunizationIDVar1 As Global.System.Int32
    Partial Private Sub OnImmunizationIDVar1Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDVar1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDVar2 As Global.System.Int32
        Get
            Return Me._ImmunizationIDVar2
        End Get
        Set
            Me.OnImmunizationIDVar2Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDVar2")
            Me._ImmunizationIDVar2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDVar2")
            Me.OnImmunizationIDVar2Changed
        End Set
    End Property
    Private _ImmunizationIDVar2 As Global.System.Int32
    Partial Private Sub OnImmunizationIDVar2Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDVar2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarDate1 As Global.System.DateTime
        Get
            Return Me._VarDate1
        End Get
        Set
            Me.OnVarDate1Changing(value)
            Me.ReportPropertyChanging("VarDate1")
            Me._VarDate1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarDate1")
            Me.OnVarDate1Changed
        End Set
    End Property
    Private _VarDate1 As Global.System.DateTime
    Partial Private Sub OnVarDate1Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnVarDate1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarDate2 As Global.System.DateTime
        Get
            Return Me._VarDate2
        End Get
        Set
            Me.OnVarDate2Changing(value)
            Me.ReportPropertyChanging("VarDate2")
            Me._VarDate2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarDate2")
            Me.OnVarDate2Changed
        End Set
    End Property
    Private _VarDate2 As Global.System.DateTime
    Partial Private Sub OnVarDate2Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnVarDate2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarExemptReason1 As Global.System.Byte
        Get
            Return Me._VarExemptReason1
        End Get
        Set
            Me.OnVarExemptReason1Changing(value)
            Me.ReportPropertyChanging("VarExemptReason1")
            Me._VarExemptReason1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarExemptReason1")
            Me.OnVarExemptReason1Changed
        End Set
    End Property
    Private _VarExemptReason1 As Global.System.Byte
    Partial Private Sub OnVarExemptReason1Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnVarExemptReason1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarExemptReason2 As Global.System.Byte
        Get
            Return Me._VarExemptReason2
        End Get
        Set
            Me.OnVarExemptReason2Changing(value)
            Me.ReportPropertyChanging("VarExemptReason2")
            Me._VarExemptReason2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarExemptReason2")
            Me.OnVarExemptReason2Changed
        End Set
    End Property
    Private _VarExemptReason2 As Global.System.Byte
    Partial Private Sub OnVarExemptReason2Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnVarExemptReason2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarNotes1 As Global.System.String
        Get
            Return Me._VarNotes1
        End Get
        Set
            Me.OnVarNotes1Changing(value)
            Me.ReportPropertyChanging("VarNotes1")
            Me._VarNotes1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("VarNotes1")
            Me.OnVarNotes1Changed
        End Set
    End Property
    Private _VarNotes1 As Global.System.String
    Partial Private Sub OnVarNotes1Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnVarNotes1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarNotes2 As Global.System.String
        Get
            Return Me._VarNotes2
        End Get
        Set
            Me.OnVarNotes2Changing(value)
            Me.ReportPropertyChanging("VarNotes2")
            Me._VarNotes2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("VarNotes2")
            Me.OnVarNotes2Changed
        End Set
    End Property
    Private _VarNotes2 As Global.System.String
    Partial Private Sub OnVarNotes2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnVarNotes2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate6 As Global.System.DateTime
        Get
            Return Me._DTPDate6
        End Get
        Set
            Me.OnDTPDate6Changing(value)
            Me.ReportPropertyChanging("DTPDate6")
            Me._DTPDate6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate6")
            Me.OnDTPDate6Changed
        End Set
    End Property
    Private _DTPDate6 As Global.System.DateTime
    Partial Private Sub OnDTPDate6Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason6 As Global.System.Byte
        Get
            Return Me._DTPExemptReason6
        End Get
        Set
            Me.OnDTPExemptReason6Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason6")
            Me._DTPExemptReason6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason6")
            Me.OnDTPExemptReason6Changed
        End Set
    End Property
    Private _DTPExemptReason6 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason6Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPNotes6 As Global.System.String
        Get
            Return Me._DTPNotes6
        End Get
        Set
            Me.OnDTPNotes6Changing(value)
            Me.ReportPropertyChanging("DTPNotes6")
            Me._DTPNotes6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DTPNotes6")
            Me.OnDTPNotes6Changed
        End Set
    End Property
    Private _DTPNotes6 As Global.System.String
    Partial Private Sub OnDTPNotes6Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnDTPNotes6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP6 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP6
        End Get
        Set
            Me.OnImmunizationIDDTP6Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP6")
            Me._ImmunizationIDDTP6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP6")
            Me.OnImmunizationIDDTP6Changed
        End Set
    End Property
    Private _ImmunizationIDDTP6 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP6Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDP5 As Global.System.Int32
        Get
            Return Me._ImmunizationIDP5
        End Get
        Set
            Me.OnImmunizationIDP5Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDP5")
            Me._ImmunizationIDP5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDP5")
            Me.OnImmunizationIDP5Changed
        End Set
    End Property
    Private _ImmunizationIDP5 As Global.System.Int32
    Partial Private Sub OnImmunizationIDP5Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDP5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioDate5 As Global.System.DateTime
        Get
            Return Me._PolioDate5
        End Get
        Set
            Me.OnPolioDate5Changing(value)
            Me.ReportPropertyChanging("PolioDate5")
            Me._PolioDate5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioDate5")
            Me.OnPolioDate5Changed
        End Set
    End Property
    Private _PolioDate5 As Global.System.DateTime
    Partial Private Sub OnPolioDate5Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioDate5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptReason5 As Global.System.Byte
        Get
            Return Me._PolioExemptReason5
        End Get
        Set
            Me.OnPolioExemptReason5Changing(value)
            Me.ReportPropertyChanging("PolioExemptReason5")
            Me._PolioExemptReason5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptReason5")
            Me.OnPolioExemptReason5Changed
        End Set
    End Property
    Private _PolioExemptReason5 As Global.System.Byte
    Partial Private Sub OnPolioExemptReason5Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnPolioExemptReason5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioNotes5 As Global.System.String
        Get
            Return Me._PolioNotes5
        End Get
        Set
            Me.OnPolioNotes5Changing(value)
            Me.ReportPropertyChanging("PolioNotes5")
            Me._PolioNotes5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PolioNotes5")
            Me.OnPolioNotes5Changed
        End Set
    End Property
    Private _PolioNotes5 As Global.System.String
    Partial Private Sub OnPolioNotes5Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnPolioNotes5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPDate7 As Global.System.DateTime
        Get
            Return Me._DTPDate7
        End Get
        Set
            Me.OnDTPDate7Changing(value)
            Me.ReportPropertyChanging("DTPDate7")
            Me._DTPDate7 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPDate7")
            Me.OnDTPDate7Changed
        End Set
    End Property
    Private _DTPDate7 As Global.System.DateTime
    Partial Private Sub OnDTPDate7Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPDate7Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptStopDate7 As Global.System.DateTime
        Get
            Return Me._DTPExemptStopDate7
        End Get
        Set
            Me.OnDTPExemptStopDate7Changing(value)
            Me.ReportPropertyChanging("DTPExemptStopDate7")
            Me._DTPExemptStopDate7 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptStopDate7")
            Me.OnDTPExemptStopDate7Changed
        End Set
    End Property
    Private _DTPExemptStopDate7 As Global.System.DateTime
    Partial Private Sub OnDTPExemptStopDate7Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnDTPExemptStopDate7Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DTPExemptReason7 As Global.System.Byte
        Get
            Return Me._DTPExemptReason7
        End Get
        Set
            Me.OnDTPExemptReason7Changing(value)
            Me.ReportPropertyChanging("DTPExemptReason7")
            Me._DTPExemptReason7 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DTPExemptReason7")
            Me.OnDTPExemptReason7Changed
        End Set
    End Property
    Private _DTPExemptReason7 As Global.System.Byte
    Partial Private Sub OnDTPExemptReason7Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnDTPExemptReason7Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepADate3 As Global.System.DateTime
        Get
            Return Me._HepADate3
        End Get
        Set
            Me.OnHepADate3Changing(value)
            Me.ReportPropertyChanging("HepADate3")
            Me._HepADate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepADate3")
            Me.OnHepADate3Changed
        End Set
    End Property
    Private _HepADate3 As Global.System.DateTime
    Partial Private Sub OnHepADate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepADate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepAExemptReason3 As Global.System.Byte
        Get
            Return Me._HepAExemptReason3
        End Get
        Set
            Me.OnHepAExemptReason3Changing(value)
            Me.ReportPropertyChanging("HepAExemptReason3")
            Me._HepAExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepAExemptReason3")
            Me.OnHepAExemptReason3Changed
        End Set
    End Property
    Private _HepAExemptReason3 As Global.System.Byte
    Partial Private Sub OnHepAExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepAExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepAExemptStopDate3 As Global.System.DateTime
        Get
            Return Me._HepAExemptStopDate3
        End Get
        Set
            Me.OnHepAExemptStopDate3Changing(value)
            Me.ReportPropertyChanging("HepAExemptStopDate3")
            Me._HepAExemptStopDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepAExemptStopDate3")
            Me.OnHepAExemptStopDate3Changed
        End Set
    End Property
    Private _HepAExemptStopDate3 As Global.System.DateTime
    Partial Private Sub OnHepAExemptStopDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepAExemptStopDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBExemptReason4 As Global.System.Byte
        Get
            Return Me._HepBExemptReason4
        End Get
        Set
            Me.OnHepBExemptReason4Changing(value)
            Me.ReportPropertyChanging("HepBExemptReason4")
            Me._HepBExemptReason4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBExemptReason4")
            Me.OnHepBExemptReason4Changed
        End Set
    End Property
    Private _HepBExemptReason4 As Global.System.Byte
    Partial Private Sub OnHepBExemptReason4Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHepBExemptReason4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HepBExemptStopDate4 As Global.System.DateTime
        Get
            Return Me._HepBExemptStopDate4
        End Get
        Set
            Me.OnHepBExemptStopDate4Changing(value)
            Me.ReportPropertyChanging("HepBExemptStopDate4")
            Me._HepBExemptStopDate4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HepBExemptStopDate4")
            Me.OnHepBExemptStopDate4Changed
        End Set
    End Property
    Private _HepBExemptStopDate4 As Global.System.DateTime
    Partial Private Sub OnHepBExemptStopDate4Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHepBExemptStopDate4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBDate5 As Global.System.DateTime
        Get
            Return Me._HIBDate5
        End Get
        Set
            Me.OnHIBDate5Changing(value)
            Me.ReportPropertyChanging("HIBDate5")
            Me._HIBDate5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBDate5")
            Me.OnHIBDate5Changed
        End Set
    End Property
    Private _HIBDate5 As Global.System.DateTime
    Partial Private Sub OnHIBDate5Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHIBDate5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBExemptStopDate5 As Global.System.DateTime
        Get
            Return Me._HIBExemptStopDate5
        End Get
        Set
            Me.OnHIBExemptStopDate5Changing(value)
            Me.ReportPropertyChanging("HIBExemptStopDate5")
            Me._HIBExemptStopDate5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBExemptStopDate5")
            Me.OnHIBExemptStopDate5Changed
        End Set
    End Property
    Private _HIBExemptStopDate5 As Global.System.DateTime
    Partial Private Sub OnHIBExemptStopDate5Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnHIBExemptStopDate5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HIBExemptReason5 As Global.System.Byte
        Get
            Return Me._HIBExemptReason5
        End Get
        Set
            Me.OnHIBExemptReason5Changing(value)
            Me.ReportPropertyChanging("HIBExemptReason5")
            Me._HIBExemptReason5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HIBExemptReason5")
            Me.OnHIBExemptReason5Changed
        End Set
    End Property
    Private _HIBExemptReason5 As Global.System.Byte
    Partial Private Sub OnHIBExemptReason5Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnHIBExemptReason5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDDTP7 As Global.System.Int32
        Get
            Return Me._ImmunizationIDDTP7
        End Get
        Set
            Me.OnImmunizationIDDTP7Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDDTP7")
            Me._ImmunizationIDDTP7 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDDTP7")
            Me.OnImmunizationIDDTP7Changed
        End Set
    End Property
    Private _ImmunizationIDDTP7 As Global.System.Int32
    Partial Private Sub OnImmunizationIDDTP7Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDDTP7Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepA3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepA3
        End Get
        Set
            Me.OnImmunizationIDHepA3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepA3")
            Me._ImmunizationIDHepA3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepA3")
            Me.OnImmunizationIDHepA3Changed
        End Set
    End Property
    Private _ImmunizationIDHepA3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepA3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepA3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHepB4 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHepB4
        End Get
        Set
            Me.OnImmunizationIDHepB4Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHepB4")
            Me._ImmunizationIDHepB4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHepB4")
            Me.OnImmunizationIDHepB4Changed
        End Set
    End Property
    Private _ImmunizationIDHepB4 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHepB4Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHepB4Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDHIB5 As Global.System.Int32
        Get
            Return Me._ImmunizationIDHIB5
        End Get
        Set
            Me.OnImmunizationIDHIB5Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDHIB5")
            Me._ImmunizationIDHIB5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDHIB5")
            Me.OnImmunizationIDHIB5Changed
        End Set
    End Property
    Private _ImmunizationIDHIB5 As Global.System.Int32
    Partial Private Sub OnImmunizationIDHIB5Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDHIB5Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDMMR3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDMMR3
        End Get
        Set
            Me.OnImmunizationIDMMR3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDMMR3")
            Me._ImmunizationIDMMR3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDMMR3")
            Me.OnImmunizationIDMMR3Changed
        End Set
    End Property
    Private _ImmunizationIDMMR3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDMMR3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDMMR3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDP6 As Global.System.Int32
        Get
            Return Me._ImmunizationIDP6
        End Get
        Set
            Me.OnImmunizationIDP6Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDP6")
            Me._ImmunizationIDP6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDP6")
            Me.OnImmunizationIDP6Changed
        End Set
    End Property
    Private _ImmunizationIDP6 As Global.System.Int32
    Partial Private Sub OnImmunizationIDP6Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDP6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ImmunizationIDVar3 As Global.System.Int32
        Get
            Return Me._ImmunizationIDVar3
        End Get
        Set
            Me.OnImmunizationIDVar3Changing(value)
            Me.ReportPropertyChanging("ImmunizationIDVar3")
            Me._ImmunizationIDVar3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationIDVar3")
            Me.OnImmunizationIDVar3Changed
        End Set
    End Property
    Private _ImmunizationIDVar3 As Global.System.Int32
    Partial Private Sub OnImmunizationIDVar3Changing(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnImmunizationIDVar3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRDate3 As Global.System.DateTime
        Get
            Return Me._MMRDate3
        End Get
        Set
            Me.OnMMRDate3Changing(value)
            Me.ReportPropertyChanging("MMRDate3")
            Me._MMRDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRDate3")
            Me.OnMMRDate3Changed
        End Set
    End Property
    Private _MMRDate3 As Global.System.DateTime
    Partial Private Sub OnMMRDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnMMRDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRExemptReason3 As Global.System.Byte
        Get
            Return Me._MMRExemptReason3
        End Get
        Set
            Me.OnMMRExemptReason3Changing(value)
            Me.ReportPropertyChanging("MMRExemptReason3")
            Me._MMRExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRExemptReason3")
            Me.OnMMRExemptReason3Changed
        End Set
    End Property
    Private _MMRExemptReason3 As Global.System.Byte
    Partial Private Sub OnMMRExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnMMRExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MMRExemptStopDate3 As Global.System.DateTime
        Get
            Return Me._MMRExemptStopDate3
        End Get
        Set
            Me.OnMMRExemptStopDate3Changing(value)
            Me.ReportPropertyChanging("MMRExemptStopDate3")
            Me._MMRExemptStopDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MMRExemptStopDate3")
            Me.OnMMRExemptStopDate3Changed
        End Set
    End Property
    Private _MMRExemptStopDate3 As Global.System.DateTime
    Partial Private Sub OnMMRExemptStopDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnMMRExemptStopDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioDate6 As Global.System.DateTime
        Get
            Return Me._PolioDate6
        End Get
        Set
            Me.OnPolioDate6Changing(value)
            Me.ReportPropertyChanging("PolioDate6")
            Me._PolioDate6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioDate6")
            Me.OnPolioDate6Changed
        End Set
    End Property
    Private _PolioDate6 As Global.System.DateTime
    Partial Private Sub OnPolioDate6Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioDate6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptReason6 As Global.System.Byte
        Get
            Return Me._PolioExemptReason6
        End Get
        Set
            Me.OnPolioExemptReason6Changing(value)
            Me.ReportPropertyChanging("PolioExemptReason6")
            Me._PolioExemptReason6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptReason6")
            Me.OnPolioExemptReason6Changed
        End Set
    End Property
    Private _PolioExemptReason6 As Global.System.Byte
    Partial Private Sub OnPolioExemptReason6Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnPolioExemptReason6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PolioExemptStopDate6 As Global.System.DateTime
        Get
            Return Me._PolioExemptStopDate6
        End Get
        Set
            Me.OnPolioExemptStopDate6Changing(value)
            Me.ReportPropertyChanging("PolioExemptStopDate6")
            Me._PolioExemptStopDate6 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PolioExemptStopDate6")
            Me.OnPolioExemptStopDate6Changed
        End Set
    End Property
    Private _PolioExemptStopDate6 As Global.System.DateTime
    Partial Private Sub OnPolioExemptStopDate6Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnPolioExemptStopDate6Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarDate3 As Global.System.DateTime
        Get
            Return Me._VarDate3
        End Get
        Set
            Me.OnVarDate3Changing(value)
            Me.ReportPropertyChanging("VarDate3")
            Me._VarDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarDate3")
            Me.OnVarDate3Changed
        End Set
    End Property
    Private _VarDate3 As Global.System.DateTime
    Partial Private Sub OnVarDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnVarDate3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarExemptReason3 As Global.System.Byte
        Get
            Return Me._VarExemptReason3
        End Get
        Set
            Me.OnVarExemptReason3Changing(value)
            Me.ReportPropertyChanging("VarExemptReason3")
            Me._VarExemptReason3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarExemptReason3")
            Me.OnVarExemptReason3Changed
        End Set
    End Property
    Private _VarExemptReason3 As Global.System.Byte
    Partial Private Sub OnVarExemptReason3Changing(ByVal value As Global.System.Byte)
    End Sub
    Partial Private Sub OnVarExemptReason3Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VarExemptStopDate3 As Global.System.DateTime
        Get
            Return Me._VarExemptStopDate3
        End Get
        Set
            Me.OnVarExemptStopDate3Changing(value)
            Me.ReportPropertyChanging("VarExemptStopDate3")
            Me._VarExemptStopDate3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VarExemptStopDate3")
            Me.OnVarExemptStopDate3Changed
        End Set
    End Property
    Private _VarExemptStopDate3 As Global.System.DateTime
    Partial Private Sub OnVarExemptStopDate3Changing(ByVal value As Global.System.DateTime)
    End Sub
    Partial Private Sub OnVarExemptStopDate3Changed()
    End Sub
    
    #End Region
    
End Class
