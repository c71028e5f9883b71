' Declares thirteen delegate types on the ReservationSearchDS data set, one per table name, each
' taking a sender object and that table's row change argument, a type nested in
' ReservationSearchDS. The delegates hold no logic of their own; code that subscribes handlers to
' row changes on one of these tables needs a method whose signature fits the matching delegate.
Option Explicit On
Option Strict On
Imports System.Data.SqlClient
Partial Public Class ReservationSearchDS
       Inherits System.Data.DataSet

       ''' <summary>
       ''' The argument is the country-specific ReservationSearchDS.istCountryRowChangeEvent, so
       ''' each table's handlers get their own typed argument rather than one shared type.
       ''' </summary>
       Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istCountryRowChangeEvent)

       Public Delegate Sub istDateIntervalRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istDateIntervalRowChangeEvent)

       Public Delegate Sub istPositionNumberOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istPositionNumberOptionRowChangeEvent)

       Public Delegate Sub istPriceIntervalRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istPriceIntervalRowChangeEvent)

       Public Delegate Sub istProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istProgramRowChangeEvent)

       Public Delegate Sub istProgramServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istProgramServiceRowChangeEvent)

       Public Delegate Sub istProgramTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istProgramTypeRowChangeEvent)

       Public Delegate Sub istRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istRegionRowChangeEvent)

       Public Delegate Sub istSearchRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istSearchRowChangeEvent)

       Public Delegate Sub istTransportDirectionRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istTransportDirectionRowChangeEvent)

       Public Delegate Sub istTransportTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istTransportTypeRowChangeEvent)

       Public Delegate Sub istTurnRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.istTurnRowChangeEvent)

       ''' <summary>
       ''' This is the only delegate named with isv rather than ist; its argument,
       ''' isvTransportStageRowChangeEvent, keeps that same prefix.
       ''' </summary>
       Public Delegate Sub isvTransportStageRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservationSearchDS.isvTransportStageRowChangeEvent)
   End Class
