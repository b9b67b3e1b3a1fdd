Imports System.Collections.Generic

Imports Mediware.CAS.Domain.Codes.Entities
Imports DentalOption = Mediware.CAS.Domain.Functions.Entities.DentalOption
Imports DentalOptionType = Mediware.CAS.Domain.Functions.Types.DentalOptionType
Imports Mediware.CAS.Domain.Functions.Entities
Imports Mediware.CAS.Domain.Functions.Types
Imports SessionUtil
Imports CollectionExtensions
Imports System.Collections

Imports EncounterT = Mediware.CAS.Domain.Encounters.Types.EncounterType.Encounter
Imports EncounterM = Mediware.CAS.Domain.Encounters.Entities.m_Encounter
Imports EncounterC = Mediware.CAS.Domain.Encounters.Entities.c_Encounter



Partial Public Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


#Region "Controls"

#End Region
End Class
