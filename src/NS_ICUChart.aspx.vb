Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core

Partial Public Class NS_ICUChart
	Inherits System.Web.UI.Page

	'***************************************************************************************************
	' PROGRAM NAME	:	NS_ICUChart.aspx
	'
	' DESCRIPTION	:	ICU chart implementation for flow sheet
	'
	' DATE CREATED	:	2-Apr-2014
	'
	' REVISION DATE	:   Date                Modified By         Reason for Modification
	'                   ---------            -----------        ---------------------------------------------
	'***************************************************************************************************

	Public Sub New()
	End Sub

End Class
