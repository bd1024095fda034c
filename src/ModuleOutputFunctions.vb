' Runs a bin-hour energy model for energy recovery units, and captures a form's on-screen pixels
' into a bitmap. AllEnergy reads the project's units and design conditions. It walks each enabled
' month's weather rows and six time-of-day periods, adding hour-weighted enthalpies, recovery
' factors and demand factors into the shared AXOutputs store. A second pass turns those sums into
' bin averages and into ventilation, recovery, net and preheat loads; a third pass rolls them into
' per-unit loads and costs. GetFormImage stands apart: it copies a form's device context into a
' new bitmap with BitBlt and releases both contexts before returning.
Option Strict On

Imports TELBENEXData


''' <summary>
''' Holds the shared energy calculation; it keeps no instance state and works only through the
''' global project data and the AXOutputs arrays.
''' </summary>
Public Class OutputFunctions

	''' <summary>
	''' Fills AXOutputs in three passes whose order matters: the month loop must finish its
	''' hour-weighted sums before the bin pass divides them, and the bin pass must fill RLoad before
	''' the per-unit pass totals it. A zero cooling or heating efficiency shows a message and
	''' returns early. A failed wet-bulb check sets mfRHError and also returns early. In both cases
	''' EnDone is not set and the arrays hold partial sums.
	''' </summary>
	Public Shared Sub AllEnergy()

		' CALCULATES SYSTEM ENTHALPY FOR ENERGY RECOVERY APPLICATIONS

		Dim EH As Double, EC As Double
		Dim I As Integer, K As Integer, H As Integer

		Dim SupplyDB As Double

		Dim tWB As Double
		Dim DB As Double, DBx As Double, TL As Double
		Dim HRy As Double, Es As Double, CapCf As Double

		' proj is the global project; every unit and design condition read below comes from it.
		Dim proj As TELBENEXData.TELBENEXProjects.TELBENEXProject = TelbeNexGlobals.gProjectData

		Dim N As Integer
		N = proj.TELBENEXGlobalPD.ModelArrayList.Count
		' ReDim gives N + 1 elements (indices 0 to N) and discards earlier contents; only indices
		' 0 to N - 1 are filled below.
		ReDim AXOutputs.SAF(N)
		ReDim AXOutputs.EAF(N)
		ReDim AXOutputs.PAF(N)
		ReDim AXOutputs.EffS(N)
		ReDim AXOutputs.EffL(N)

		Dim SCFMSA() As Double
		Dim EXHCFMA() As Double
		Dim OACFMA() As Double
		Dim NormALEffS() As Double
		Dim NormALEffL() As Double

		' Arrays are reference types, so these locals are aliases of the AXOutputs arrays. Writes
		' through SCFMSA land in AXOutputs.SAF, which is why the summer VLoad can read
		' AXOutputs.SAF and the winter VLoad SCFMSA and get the same values.
		SCFMSA = AXOutputs.SAF
		EXHCFMA = AXOutputs.EAF
		OACFMA = AXOutputs.PAF
		NormALEffS = AXOutputs.EffS
		NormALEffL = AXOutputs.EffL


		' Factor scales every load and cost below. Index 0 gives 45/63 (about 0.714), 1 gives
		' 54/63 (about 0.857) and 2 gives 1. Any other index leaves Factor at the value it already
		' held.
		Select Case proj.TELBENEXDesignConditions.DaysIndex
			Case 0
				AXOutputs.Factor = (45.0 / 63.0)
			Case 1
				AXOutputs.Factor = (54.0 / 63.0)
			Case 2
				AXOutputs.Factor = 63.0 / 63.0
		End Select

		' CALCULATE THE SCFM IN EACH CWAH
		Dim u As New clsUnit
		For I = 0 To N - 1
			' Each unit's accumulators are reset before the month loop adds into them, so a second
			' run does not double the totals. MaxDemFac and FanDemFac are indexed (month, unit),
			' with months 0 to 11.
			u = proj.TELBENEXGlobalPD.ModelArrayList.Item(I)
			AXOutputs.RecFactorC(I) = 0
			AXOutputs.RecFactorH(I) = 0
			AXOutputs.FanFactor(I) = 0
			For mm As Integer = 0 To 11
				AXOutputs.MaxDemFac(mm, I) = 0
				AXOutputs.FanDemFac(mm, I) = 0
			Next

			SCFMSA(I) = u.FreshSCFM
			EXHCFMA(I) = u.ExhaustSCFM
			' Outdoor flow is scaled by gloAirDensity / 0.075; for example, a density of 0.0675
			' turns 1000 into 900.
			OACFMA(I) = u.OutdoorFlow * (gloAirDensity / 0.075)
			NormALEffS(I) = u.SupSensibleEffectiveness
			NormALEffL(I) = u.SupLatentEffectiveness

			' Per-unit, per-bin sums cover 30 bins, indices 0 to 29.
			For J As Integer = 0 To 29
				AXOutputs.TotES(I, J) = 0
				AXOutputs.TotPreUnit(I, J) = 0
				AXOutputs.VLoad(I, J) = 0
				AXOutputs.RLoad(I, J) = 0
				AXOutputs.NLoad(I, J) = 0

			Next
		Next

		' ZERO UNOCC TOTALS

		For I = 0 To 29
			' Per-bin totals across all units are reset over the same 30 bins.
			AXOutputs.TotEnthO(I) = 0
			AXOutputs.Hours(I) = 0
			' Total Hours of Equipment Operation
			AXOutputs.HoursOp(I) = 0
			AXOutputs.MCWB(I) = 0
			AXOutputs.TotEnthS(I) = 0
			AXOutputs.TotEnthB(I) = 0
			AXOutputs.TotEnthBMetricOffset(I) = 0

			AXOutputs.VentLoad(I) = 0
			AXOutputs.RecLoad(I) = 0
			AXOutputs.NetLoad(I) = 0
			AXOutputs.PreheatLoad(I) = 0
		Next


		' ///////////////////////////////////////////////
		' STARTS SEQUENCE FOR MONTH

		' SET INDEX FOR PROJECT OBJECT
		Dim dc As TELBENEXData.TELBENEXProjects.DesignConditions
		dc = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
		Dim tmon As Boolean   ' MONTH OFF SWITCH

		Dim FuelUnits As Double, ElecUnits As Double


		' For each month, tmon is set when that month's check box is clear, and such months add
		' nothing. The Select compares m + 1 with MonthNames members, so the code relies on
		' January through December having values 1 through 12, the same mapping the CType uses in
		' the weather lookup.
		For m As Integer = 0 To 11 ' LOOPS FOR THE 12 MONTHS
			tmon = False
			Select Case m + 1
				Case GlobalStatics.MonthNames.January
					If dc.chkJanuary = False Then tmon = True
				Case GlobalStatics.MonthNames.February
					If dc.chkFebruary = False Then tmon = True
				Case GlobalStatics.MonthNames.March
					If dc.chkMarch = False Then tmon = True
				Case GlobalStatics.MonthNames.April
					If dc.chkApril = False Then tmon = True
				Case GlobalStatics.MonthNames.May
					If dc.chkMay = False Then tmon = True
				Case GlobalStatics.MonthNames.June
					If dc.chkJune = False Then tmon = True
				Case GlobalStatics.MonthNames.July
					If dc.chkJuly = False Then tmon = True
				Case GlobalStatics.MonthNames.August
					If dc.chkAugust = False Then tmon = True
				Case GlobalStatics.MonthNames.September
					If dc.chkSeptember = False Then tmon = True
				Case GlobalStatics.MonthNames.October
					If dc.chkOctober = False Then tmon = True
				Case GlobalStatics.MonthNames.November
					If dc.chkNovember = False Then tmon = True
				Case GlobalStatics.MonthNames.December
					If dc.chkDecember = False Then tmon = True
			End Select
			If tmon = False Then ' MONTH IS TURNED ON
				Dim MonthTemps As AIRXCities.TemperatureData
				' Weather rows come from the loaded city matching the project's weather city and
				' state, keyed by month.
				MonthTemps = ModuleData.MyLoadedCitiesCollection.City(dc.WeatherCity, dc.WeatherState).MonthlyWeather.MonthTemps(CType(m + 1, GlobalStatics.MonthNames))

				' SETS COSTS AND EFFICIENCIES FROM THE SELECTED FUEL TYPE
				If m + 1 < 5 Or m + 1 > 10 Then ' WINTER              
					' Months 1-4 and 11-12 use winter electric rates, 5-10 summer rates; the two
					' blocks differ only in that choice. For gas, EH is a fraction (80 becomes
					' 0.8) and FuelCost is divided by 1,000,000; electric and oil bill fuel at the
					' electric rate. If FuelIndex is not 0, 1 or 2, EH, EC and the rates keep the
					' previous month's values, or stay 0 in the first month, which later triggers
					' the zero-efficiency message.
					If dc.FuelIndex = 0 Then ' GAS
						EH = dc.HeatingEfficiency / 100
						EC = 1000 * dc.CoolingEER
						FuelUnits = dc.FuelCost / 1000000.0
						ElecUnits = dc.WinterElecCost
					ElseIf dc.FuelIndex = 1 Then ' ELEC
						EH = 1000 * dc.HeatingEER
						EC = 1000 * dc.CoolingEER
						FuelUnits = dc.WinterElecCost
						ElecUnits = dc.WinterElecCost
					ElseIf dc.FuelIndex = 2 Then '  OIL
						EH = 3413
						EC = 1000 * dc.CoolingEER
						FuelUnits = dc.WinterElecCost
						ElecUnits = dc.WinterElecCost
					End If
				Else
					If dc.FuelIndex = 0 Then
						EH = dc.HeatingEfficiency / 100
						EC = 1000 * dc.CoolingEER
						FuelUnits = dc.FuelCost / 1000000.0
						ElecUnits = dc.SummerElecCost
					ElseIf dc.FuelIndex = 1 Then ' ELEC
						EH = 1000 * dc.HeatingEER
						EC = 1000 * dc.CoolingEER
						FuelUnits = dc.SummerElecCost
						ElecUnits = dc.SummerElecCost
					ElseIf dc.FuelIndex = 2 Then '  OIL
						EH = 3413
						EC = 1000 * dc.CoolingEER
						FuelUnits = dc.SummerElecCost
						ElecUnits = dc.SummerElecCost
					End If
				End If

				' STARTS LOOP FOR THE LOW TEMPERATURE RANGES
				'with the update to the AIRX Weather files from 2.xx to 3.xx all
				'the time/temperature/humidity data is read into the array
				'instead of ust +/- 7.5 degrees. Therefore, the following
				'looping code will loop until all data is processed:

				For count As Integer = 0 To 29
					' At most 30 rows are read; the loop stops early at the row count or at the
					' first row whose TLS is not numeric (the Else below).
					If count = MonthTemps.TemperatureData.Count Then Exit For
					Dim TLS As Object
					TLS = MonthTemps.TemperatureData(count).TLS
					Dim TU As Double = MonthTemps.TemperatureData(count).TU

					' HR(1..6) and WB(1..6) hold hours and wet bulbs for this row's six
					' time-of-day periods; index 0 is not used.
					ModuleData.AXOutputs.HR(1) = MonthTemps.TemperatureData(count).HR1
					ModuleData.AXOutputs.WB(1) = MonthTemps.TemperatureData(count).WB1
					ModuleData.AXOutputs.HR(2) = MonthTemps.TemperatureData(count).HR2
					ModuleData.AXOutputs.WB(2) = MonthTemps.TemperatureData(count).WB2
					ModuleData.AXOutputs.HR(3) = MonthTemps.TemperatureData(count).HR3
					ModuleData.AXOutputs.WB(3) = MonthTemps.TemperatureData(count).WB3
					ModuleData.AXOutputs.HR(4) = MonthTemps.TemperatureData(count).HR4
					ModuleData.AXOutputs.WB(4) = MonthTemps.TemperatureData(count).WB4
					ModuleData.AXOutputs.HR(5) = MonthTemps.TemperatureData(count).HR5
					ModuleData.AXOutputs.WB(5) = MonthTemps.TemperatureData(count).WB5
					ModuleData.AXOutputs.HR(6) = MonthTemps.TemperatureData(count).HR6
					ModuleData.AXOutputs.WB(6) = MonthTemps.TemperatureData(count).WB6
					If IsNumeric(TLS) Then
						TL = Val(TLS)

						' Picks the first bin whose Temp minus 3 is below TL. With TL = 62, a bin
						' at 65 fails (62 > 62 is false) and a bin at 64 matches. All sums for
						' this row go to that bin, and DB below is the bin temperature, not TL.
						For H = 0 To ModuleData.AXOutputs.mNumRows - 1
							If TL > (ModuleData.AXOutputs.Temp(H) - 3) Then Exit For
						Next

						For J As Integer = 1 To 6
							' Periods whose check box is clear, or with zero hours, jump to label
							' 11, which is the loop's Next, so they add nothing.
							If J = 1 And dc.chkMid4AM = False Then GoTo 11
							If J = 2 And dc.chk4AM8Am = False Then GoTo 11
							If J = 3 And dc.chk8AMNoon = False Then GoTo 11
							If J = 4 And dc.chkNoon4PM = False Then GoTo 11
							If J = 5 And dc.chk4PM8PM = False Then GoTo 11
							If J = 6 And dc.chk8PMMid = False Then GoTo 11
							If ModuleData.AXOutputs.HR(J) = 0 Then GoTo 11

							' ////////////// TOD DATA ENTRY \\\\\\\\\\\\\\\\\\\\
							If m + 1 > 4 And m + 1 < 11 Then  ' SUMMER 
								' In summer months with time-of-day pricing, the period's TOD rate
								' replaces the electric rate, and also the fuel rate unless the
								' fuel is gas. These values stay in place until the next month's
								' start resets the rates.
								If dc.chkTOD = True Then
									Select Case J
										Case 1
											ElecUnits = dc.TOD0
										Case 2
											ElecUnits = dc.TOD1
										Case 3
											ElecUnits = dc.TOD2
										Case 4
											ElecUnits = dc.TOD3
										Case 5
											ElecUnits = dc.TOD4
										Case 6
											ElecUnits = dc.TOD5
									End Select
									If dc.FuelIndex <> 0 Then
										Select Case J
											Case 1
												FuelUnits = dc.TOD0
											Case 2
												FuelUnits = dc.TOD1
											Case 3
												FuelUnits = dc.TOD2
											Case 4
												FuelUnits = dc.TOD3
											Case 5
												FuelUnits = dc.TOD4
											Case 6
												FuelUnits = dc.TOD5
										End Select
									End If
								End If
							End If

							'//////////////////////////////////////////  

							DB = ModuleData.AXOutputs.Temp(H)
							'CALCULATE THE HUMIDITY RATIO BY "WET BULB HR" FUNCTION 
							ModuleData.AXOutputs.HumRatio(J) = Psychrometrics.WetBulbHR(DB, ModuleData.AXOutputs.WB(J))

							' CALCULATES THE ENTHALPY FOR THE GIVEN DB AND HR 
							ModuleData.AXOutputs.Enth(J) = Psychrometrics.Enthalpy(DB, ModuleData.AXOutputs.HumRatio(J))

							' CALCULATES TOTAL ENTHALPY X HOURS FOR A BIN
							ModuleData.AXOutputs.TotEnthB(H) = ModuleData.AXOutputs.TotEnthB(H) + ModuleData.AXOutputs.Enth(J) * ModuleData.AXOutputs.HR(J)
							' The metric-offset total is kept beside the imperial one so the bin
							' pass can choose either by gloMetric without recomputing.
							ModuleData.AXOutputs.TotEnthBMetricOffset(H) = ModuleData.AXOutputs.TotEnthBMetricOffset(H) + AXConversions.EnthalpyToEnthalpyMetricOffset(ModuleData.AXOutputs.Enth(J), ModuleData.AXOutputs.HumRatio(J)) * ModuleData.AXOutputs.HR(J)

							' TOTAL BIN HOURS
							ModuleData.AXOutputs.Hours(H) = ModuleData.AXOutputs.Hours(H) + ModuleData.AXOutputs.HR(J)

							' MCWB collects wet bulb times hours; the bin pass divides it by Hours
							' to get the hour-weighted mean wet bulb.
							ModuleData.AXOutputs.MCWB(H) = ModuleData.AXOutputs.MCWB(H) + ModuleData.AXOutputs.WB(J) * ModuleData.AXOutputs.HR(J)
							For K = 0 To N - 1
								' Fan cost accrues for every period that runs, whether or not it
								' needs heating or cooling; FanDemFac marks the month as having
								' fan operation for every unit.
								ModuleData.AXOutputs.FanFactor(K) = ModuleData.AXOutputs.FanFactor(K) + ElecUnits * ModuleData.AXOutputs.HR(J)
								ModuleData.AXOutputs.FanDemFac(m, K) = 1
							Next

							' A period counts as cooling only if its enthalpy exceeds Enthsumi and
							' the bin temperature exceeds the summer indoor dry bulb. Otherwise
							' the heating test below is tried, and a period meeting neither test
							' adds only to the bin totals above.
							If ModuleData.AXOutputs.Enth(J) > ModuleData.AXOutputs.Enthsumi And DB > dc.SummerDBIndoor Then ' COOLING

								' EXIT FOR IF A ZERO EFFICIENCY IS USED
								If EC = 0 Then
									MsgBox("Cooling efficiency = 0.  Please check your data", MsgBoxStyle.Exclamation, " Calculation Error")
									Exit Sub
								End If

								' CALCULATES EACH CWAH RETURN SYSTEM ENTHALPY                
								For K = 0 To N - 1 ' THROUGH THE CWAHS 

									' Supply conditions move from outdoor toward indoor by the
									' unit's effectiveness. With DB 95, indoor 75 and sensible
									' effectiveness 0.7, SupplyDB = 95 - 0.7 * 20 = 81; the
									' humidity ratio moves the same way using the latent
									' effectiveness.
									SupplyDB = DB - NormALEffS(K) * (DB - dc.SummerDBIndoor)
									HRy = ModuleData.AXOutputs.HumRatio(J) - NormALEffL(K) * (ModuleData.AXOutputs.HumRatio(J) - dc.SummerHRIndoor)
									Es = Psychrometrics.Enthalpy(SupplyDB, HRy)


									' CALCULATES SUM FOR SYSTEM POWER/BTUH NORM  - FOR SUMMER
									ModuleData.AXOutputs.TotES(K, H) = ModuleData.AXOutputs.TotES(K, H) + Es * ModuleData.AXOutputs.HR(J)

									' CALCULATES SUM FOR RECOVERY FACTOR  ---- SUMMER 
									ModuleData.AXOutputs.RecFactorC(K) = ModuleData.AXOutputs.RecFactorC(K) + ElecUnits / EC * _
									 (ModuleData.AXOutputs.Enth(J) - Es) * ModuleData.AXOutputs.HR(J)

									' CapCf is this period's enthalpy drop divided by the cooling
									' efficiency; MaxDemFac keeps its largest value per month and
									' unit for the demand charge.
									CapCf = (ModuleData.AXOutputs.Enth(J) - Es) / EC

									If ModuleData.AXOutputs.MaxDemFac(m, K) < CapCf Then ModuleData.AXOutputs.MaxDemFac(m, K) = CapCf
								Next

								' CALCULATES THE SUM OF THE ENTHALPY * HOURS FOR THE SEASONAL AVERAGE SUMER
								ModuleData.AXOutputs.HoursOp(H) = ModuleData.AXOutputs.HoursOp(H) + ModuleData.AXOutputs.HR(J)
								' HoursOp and TotEnthO count only periods that entered the cooling
								' or heating branch, so EnthO is an average over conditioned hours
								' only.
								ModuleData.AXOutputs.TotEnthO(H) = ModuleData.AXOutputs.TotEnthO(H) + ModuleData.AXOutputs.Enth(J) * ModuleData.AXOutputs.HR(J)

							ElseIf ModuleData.AXOutputs.Enth(J) < ModuleData.AXOutputs.Enthwini And DB < proj.TELBENEXDesignConditions.WinterDBIndoor Then

								' EXITS FOR IF A ZERO EFFICIENCY IS USED
								If EH = 0 Then
									MsgBox("Heating efficiency = 0.  Please check your data", MsgBoxStyle.Exclamation, " Calculation Error")
									Exit Sub
								End If

								For K = 0 To N - 1
									' CALCULATES EACH CWAH RETURN SYSTEM ENTHALPY                                  
									If ModuleData.AXOutputs.Temp(H) < dc.ControlTemperature And dc.optFrost = 1 Then

										' Frost control preheats by the gap to ControlTemperature,
										' capped at ControlCapacity. With control 20, bin 5 and
										' capacity 10, the gap of 15 is capped to 10, so DBx = DB
										' + 10. The test uses the bin temperature Temp(H).
										ModuleData.AXOutputs.PreTempRise = CType(IIf(dc.ControlTemperature - ModuleData.AXOutputs.Temp(H) > dc.ControlCapacity, dc.ControlCapacity, dc.ControlTemperature - ModuleData.AXOutputs.Temp(H)), Double)
										DBx = DB + ModuleData.AXOutputs.PreTempRise
										SupplyDB = DBx + NormALEffS(K) * (dc.WinterDBIndoor - DBx)

										' Algebraically the same as the non-frost humidity line
										' below; both move HRy toward the winter indoor ratio.
										HRy = ModuleData.AXOutputs.HumRatio(J) - NormALEffL(K) * (ModuleData.AXOutputs.HumRatio(J) - dc.WinterHRIndoor)
										Es = Psychrometrics.Enthalpy(SupplyDB, HRy)


										' CALCULATES SUM FOR SYSTEM POWER/BTUH NORM  - FON WINTER
										ModuleData.AXOutputs.TotES(K, H) = ModuleData.AXOutputs.TotES(K, H) + Es * ModuleData.AXOutputs.HR(J)
										' CALCULATES THE PREHEAT PER CWAH

										ModuleData.AXOutputs.EnergyPre = 0.24 * ModuleData.AXOutputs.PreTempRise
										' Recovery is measured from the preheated air's enthalpy,
										' so the preheat is not counted as recovered energy. The
										' preheat itself goes to TotPreUnit as 0.24 times the rise
										' times the hours.
										ModuleData.AXOutputs.EnthPre = Psychrometrics.Enthalpy(DBx, ModuleData.AXOutputs.HumRatio(J))

										' CALCULATES SUM FOR RECOVERY FACTOR
										ModuleData.AXOutputs.RecFactorH(K) = ModuleData.AXOutputs.RecFactorH(K) - FuelUnits / EH * (ModuleData.AXOutputs.EnthPre - Es) * ModuleData.AXOutputs.HR(J)


										' CALCULATES THE PREHEAT PER UNIT
										ModuleData.AXOutputs.TotPreUnit(K, H) = ModuleData.AXOutputs.TotPreUnit(K, H) + ModuleData.AXOutputs.EnergyPre * ModuleData.AXOutputs.HR(J)
									Else
										' Without preheat, supply temperature rises from DB toward
										' the indoor setpoint: DB 20, indoor 70 and effectiveness
										' 0.6 give 20 + 0.6 * 50 = 50.
										SupplyDB = DB + NormALEffS(K) * (dc.WinterDBIndoor - DB)
										HRy = ModuleData.AXOutputs.HumRatio(J) + NormALEffL(K) * (dc.WinterHRIndoor - ModuleData.AXOutputs.HumRatio(J))
										Es = Psychrometrics.Enthalpy(SupplyDB, HRy)

										' CALCULATES SUM FOR SYSTEM POWER/BTUH NORM  - FON WINTER
										ModuleData.AXOutputs.TotES(K, H) = ModuleData.AXOutputs.TotES(K, H) + Es * ModuleData.AXOutputs.HR(J)
										' CALCULATES SUM FOR RECOVERY FACTOR
										ModuleData.AXOutputs.RecFactorH(K) = ModuleData.AXOutputs.RecFactorH(K) - FuelUnits / EH * (ModuleData.AXOutputs.Enth(J) - Es) * ModuleData.AXOutputs.HR(J)

									End If
									' The wet-bulb solver is seeded with an estimate blended from
									' the summer wet bulbs by sensible effectiveness. A result
									' above the supply dry bulb is treated as impossible, so
									' mfRHError is set and the calculation stops without EnDone.
									ModuleData.AXOutputs.TwbEsts = dc.SummerWBOutdoor - NormALEffS(K) * (dc.SummerWBOutdoor - dc.SummerWBIndoor)
									tWB = Psychrometrics.WetBulbTemp(SupplyDB, Es, ModuleData.AXOutputs.TwbEsts)
									'' Failed sanity check.
									If tWB > SupplyDB Then
										ModuleData.AXOutputs.mfRHError = True
										Exit Sub
									End If
								Next


								' CALCULATES THE SUM OF THE ENTHALPY * HOURS FOR THE SEASONAL AVERAGE WINTER
								ModuleData.AXOutputs.HoursOp(H) = ModuleData.AXOutputs.HoursOp(H) + ModuleData.AXOutputs.HR(J)
								ModuleData.AXOutputs.TotEnthO(H) = ModuleData.AXOutputs.TotEnthO(H) + ModuleData.AXOutputs.Enth(J) * ModuleData.AXOutputs.HR(J)

							End If
11:
						Next
					Else
						' A non-numeric TLS ends this month's rows; later rows are not read.
						Exit For
					End If

				Next
			End If
		Next

		'rem    LOOP TO GET SUMMER OR WINTER PEAK LOAD

		ModuleData.AXOutputs.HRSTotC = 0
		' Seasonal totals are reset here; the C totals collect bins above the summer indoor dry
		' bulb and the H totals collect bins below the winter one.
		ModuleData.AXOutputs.VENTTotC = 0
		ModuleData.AXOutputs.RECTotC = 0
		ModuleData.AXOutputs.NETTotC = 0

		ModuleData.AXOutputs.HRSTotH = 0
		ModuleData.AXOutputs.VENTTotH = 0
		ModuleData.AXOutputs.RECTotH = 0
		ModuleData.AXOutputs.NETTotH = 0
		ModuleData.AXOutputs.SeasonalPreheat = 0
		' TotSeasHr sums Hours over every bin that has hours, conditioned or not, and feeds FanLd.
		Dim TotSeasHr As Double = 0


		For H = 0 To ModuleData.AXOutputs.mNumRows - 1 ' Multiplies the intermediate results by each bin
			' Bins with no hours are skipped, which avoids dividing by zero; their averages and
			' loads are not written in this pass.
			If ModuleData.AXOutputs.Hours(H) <> 0 Then
				ModuleData.AXOutputs.WetBulb(H) = ModuleData.AXOutputs.MCWB(H) / ModuleData.AXOutputs.Hours(H)
				' EnthB is the hour-weighted mean enthalpy, taken from the metric-offset sum when
				' gloMetric is set.
				ModuleData.AXOutputs.EnthB(H) = CType(IIf(gloMetric, ModuleData.AXOutputs.TotEnthBMetricOffset(H), ModuleData.AXOutputs.TotEnthB(H)), Double) / ModuleData.AXOutputs.Hours(H)

				TotSeasHr = TotSeasHr + ModuleData.AXOutputs.Hours(H)

				For K = 0 To N - 1
					If ModuleData.AXOutputs.HoursOp(H) <> 0 Then
						ModuleData.AXOutputs.EnthO(H) = ModuleData.AXOutputs.TotEnthO(H) / ModuleData.AXOutputs.HoursOp(H)

						'////////////////////////////////////////////////'

						If ModuleData.AXOutputs.Temp(H) > dc.SummerDBIndoor Then
							' In this pass the season comes from the bin temperature alone. ES is
							' the mean supply enthalpy over conditioned hours, and RLoad = 4.5 *
							' flow * Factor * (EnthO - ES) * HoursOp: flow 1000, Factor 1, EnthO
							' 35, ES 30 and 100 hours give 2,250,000.
							ModuleData.AXOutputs.ES(K, H) = ModuleData.AXOutputs.TotES(K, H) / ModuleData.AXOutputs.HoursOp(H)
							' CALCULATES THE TOTAL ENERGY BY FACTOR
							ModuleData.AXOutputs.RLoad(K, H) = 4.5 * SCFMSA(K) * ModuleData.AXOutputs.Factor * _
							(ModuleData.AXOutputs.EnthO(H) - ModuleData.AXOutputs.ES(K, H)) * ModuleData.AXOutputs.HoursOp(H)

							ModuleData.AXOutputs.VLoad(K, H) = 4.5 * ModuleData.AXOutputs.SAF(K) * ModuleData.AXOutputs.Factor * (ModuleData.AXOutputs.EnthO(H) - ModuleData.AXOutputs.Enthsumi) * ModuleData.AXOutputs.HoursOp(H)

							' Net load is ventilation load minus recovery load.
							ModuleData.AXOutputs.NLoad(K, H) = ModuleData.AXOutputs.VLoad(K, H) - ModuleData.AXOutputs.RLoad(K, H)

						ElseIf ModuleData.AXOutputs.Temp(H) < dc.WinterDBIndoor Then
							ModuleData.AXOutputs.ES(K, H) = ModuleData.AXOutputs.TotES(K, H) / ModuleData.AXOutputs.HoursOp(H)

							' CALCULATES THE TOTAL ENERGY BY FACTOR
							ModuleData.AXOutputs.RLoad(K, H) = 4.5 * SCFMSA(K) * ModuleData.AXOutputs.Factor * (ModuleData.AXOutputs.EnthO(H) - ModuleData.AXOutputs.ES(K, H)) * ModuleData.AXOutputs.HoursOp(H)
							ModuleData.AXOutputs.VLoad(K, H) = 4.5 * SCFMSA(K) * ModuleData.AXOutputs.Factor * (ModuleData.AXOutputs.EnthO(H) - ModuleData.AXOutputs.Enthwini) * ModuleData.AXOutputs.HoursOp(H)

							ModuleData.AXOutputs.NLoad(K, H) = ModuleData.AXOutputs.VLoad(K, H) - ModuleData.AXOutputs.RLoad(K, H)
							' PreLoad is cleared first so bins without frost control carry zero.
							' When frost control applies, preheat is added into RLoad after NLoad
							' was computed, so NLoad does not include it.
							ModuleData.AXOutputs.PreLoad(K, H) = 0
							' GO ON OR NO PREHEAT FOR WINTER
							If ModuleData.AXOutputs.Temp(H) < dc.ControlTemperature And dc.optFrost = 1 Then
								ModuleData.AXOutputs.PreLoad(K, H) = 4.5 * OACFMA(K) * _
								ModuleData.AXOutputs.Factor * ModuleData.AXOutputs.TotPreUnit(K, H)
								ModuleData.AXOutputs.RLoad(K, H) = ModuleData.AXOutputs.RLoad(K, H) + ModuleData.AXOutputs.PreLoad(K, H)
							End If
						Else
							' Bins between the winter and summer indoor dry bulbs get zero loads.
							ModuleData.AXOutputs.RLoad(K, H) = 0
							ModuleData.AXOutputs.VLoad(K, H) = 0
							ModuleData.AXOutputs.NLoad(K, H) = 0
							ModuleData.AXOutputs.PreLoad(K, H) = 0
						End If
						'////////////////////////////////////////////////'
					End If
				Next

				For K = 0 To N - 1
					' The per-bin totals add each unit's loads for reporting by bin.
					ModuleData.AXOutputs.VentLoad(H) = ModuleData.AXOutputs.VentLoad(H) + ModuleData.AXOutputs.VLoad(K, H)
					ModuleData.AXOutputs.RecLoad(H) = ModuleData.AXOutputs.RecLoad(H) + ModuleData.AXOutputs.RLoad(K, H)
					ModuleData.AXOutputs.NetLoad(H) = ModuleData.AXOutputs.NetLoad(H) + ModuleData.AXOutputs.NLoad(K, H)
					ModuleData.AXOutputs.PreheatLoad(H) = ModuleData.AXOutputs.PreheatLoad(H) + ModuleData.AXOutputs.PreLoad(K, H)
				Next

				If ModuleData.AXOutputs.Temp(H) > dc.SummerDBIndoor Then
					' MULTIPLES THE TOTALS BY THE CONST FACTOR - THE PEOPLE FACTOR
					ModuleData.AXOutputs.HRSTotC = ModuleData.AXOutputs.HRSTotC + ModuleData.AXOutputs.Factor * ModuleData.AXOutputs.HoursOp(H)
					ModuleData.AXOutputs.VENTTotC = ModuleData.AXOutputs.VENTTotC + ModuleData.AXOutputs.VentLoad(H)
					ModuleData.AXOutputs.RECTotC = ModuleData.AXOutputs.RECTotC + ModuleData.AXOutputs.RecLoad(H)
					ModuleData.AXOutputs.NETTotC = ModuleData.AXOutputs.NETTotC + ModuleData.AXOutputs.NetLoad(H)

				ElseIf ModuleData.AXOutputs.Temp(H) < dc.WinterDBIndoor Then
					' MULTIPLES THE TOTALS BY THE CONST FACTOR - THE PEOPLE FACTOR
					ModuleData.AXOutputs.HRSTotH = ModuleData.AXOutputs.HRSTotH + ModuleData.AXOutputs.Factor * ModuleData.AXOutputs.HoursOp(H)
					ModuleData.AXOutputs.VENTTotH = ModuleData.AXOutputs.VENTTotH + ModuleData.AXOutputs.VentLoad(H)
					ModuleData.AXOutputs.RECTotH = ModuleData.AXOutputs.RECTotH + ModuleData.AXOutputs.RecLoad(H)
					ModuleData.AXOutputs.NETTotH = ModuleData.AXOutputs.NETTotH + ModuleData.AXOutputs.NetLoad(H)
					ModuleData.AXOutputs.SeasonalPreheat = ModuleData.AXOutputs.SeasonalPreheat + ModuleData.AXOutputs.PreheatLoad(H)
				End If
			End If
		Next

		' THIS LOOP SUMS THE BINS PER UNIT PER RECOVERY
		For I = 0 To N - 1
			' Per-unit results are reset, then the unit's RLoad row is split by bin temperature
			' into cooling and heating. Heating recovery is negated, matching the subtraction used
			' for RecFactorH.
			ModuleData.AXOutputs.RecLdC(I) = 0
			ModuleData.AXOutputs.RecLdH(I) = 0
			ModuleData.AXOutputs.FanLd(I) = 0
			ModuleData.AXOutputs.RecCostC(I) = 0
			ModuleData.AXOutputs.RecCostH(I) = 0
			ModuleData.AXOutputs.FanCost(I) = 0
			For H = 0 To ModuleData.AXOutputs.mNumRows - 1
				If ModuleData.AXOutputs.Temp(H) > dc.SummerDBIndoor Then
					ModuleData.AXOutputs.RecLdC(I) = ModuleData.AXOutputs.RecLdC(I) + ModuleData.AXOutputs.RLoad(I, H)
				ElseIf ModuleData.AXOutputs.Temp(H) < dc.WinterDBIndoor Then
					ModuleData.AXOutputs.RecLdH(I) = ModuleData.AXOutputs.RecLdH(I) - ModuleData.AXOutputs.RLoad(I, H)  ' NEGATIVE SIGN

				End If
			Next

			Dim MaxCapFac As Double = 0
			Dim FanCapFac As Double = 0
			Dim DmdSav As Double = 0
			' Month indices 4 to 9 (May to October, since m + 1 is the month) supply the demand
			' factors, so FanCapFac counts summer months with fan operation, at most 6.
			For K = 4 To 9
				MaxCapFac = MaxCapFac + ModuleData.AXOutputs.MaxDemFac(K, I)
				FanCapFac = FanCapFac + ModuleData.AXOutputs.FanDemFac(K, I)
			Next
			' The demand saving applies SummerDemandCost to the summed monthly peak CapCf; the
			' energy part scales RecFactorC by 4.5 * flow * Factor.
			DmdSav = dc.SummerDemandCost * 4.5 * SCFMSA(I) * MaxCapFac
			ModuleData.AXOutputs.RecCostC(I) = 4.5 * SCFMSA(I) * ModuleData.AXOutputs.Factor * ModuleData.AXOutputs.RecFactorC(I) + DmdSav
			ModuleData.AXOutputs.RecCostH(I) = 4.5 * SCFMSA(I) * ModuleData.AXOutputs.Factor * ModuleData.AXOutputs.RecFactorH(I)
			u = proj.TELBENEXGlobalPD.ModelArrayList.Item(I)
			' Fan cost combines rate-weighted hours scaled by Factor with one demand charge per
			' summer month of operation, both multiplied by FanPower; FanLd uses unscaled hours.
			ModuleData.AXOutputs.FanCost(I) = u.FanPower * (ModuleData.AXOutputs.Factor * ModuleData.AXOutputs.FanFactor(I) + FanCapFac * proj.TELBENEXDesignConditions.SummerDemandCost)
			ModuleData.AXOutputs.FanLd(I) = u.FanPower * TotSeasHr

		Next
		dc = Nothing
		' EnDone is reached only when no early return happened.
		AXOutputs.EnDone = 1
	End Sub
End Class

''' <summary>
''' Wraps the GDI calls used to capture a form's image.
''' </summary>
Module PrintFormStuff
	''' <summary>
	''' BitBlt copies a pixel block between device contexts; GetWindowDC and ReleaseDC obtain and
	''' free a context covering the whole window, frame included.
	''' </summary>
	Private Declare Auto Function BitBlt Lib "gdi32.dll" ( _
	ByVal hDestDC As IntPtr, ByVal nXDest As Int32, _
	ByVal nYDest As Int32, ByVal nWidth As Int32, _
	ByVal nHeight As Int32, ByVal hSrcDC As IntPtr, _
	ByVal nXSrc As Int32, ByVal nYSrc As Int32, _
	ByVal dwRop As Int32) As Boolean
	Private Declare Auto Function GetWindowDC Lib "user32" ( _
		ByVal hwnd As IntPtr) As IntPtr
	Private Declare Auto Function ReleaseDC Lib "user32" ( _
		ByVal hwnd As IntPtr, ByVal hdc As IntPtr) As Int32

	''' <summary>
	''' Raster operation code that copies source pixels unchanged.
	''' </summary>
	Private Const SRCCOPY As Int32 = &HCC0020

	' Return an image of the form.
	Public Function GetFormImage( _
		ByVal frm As Windows.Forms.Form, _
		Optional ByVal with_decoration As Boolean = True) _
		As Drawing.Bitmap

		' width and height set the bitmap size and follow with_decoration: the whole window, or
		' only the client area.
		Dim width As Int32
		Dim height As Int32

		' Make a graphics object to copy the form's image.
		Dim form_gr As System.Drawing.Graphics = _
			frm.CreateGraphics

		If with_decoration Then
			' Include the decoration (titlebar and borders).
			width = frm.Width
			height = frm.Height
		Else
			' Just the inside.
			width = frm.ClientSize.Width
			height = frm.ClientSize.Height
		End If

		' Make the result bitmap.
		GetFormImage = New Drawing.Bitmap( _
			width, height, form_gr)

		' Make a Graphics object to draw on the bitmap.
		Dim result_gr As System.Drawing.Graphics = _
			Drawing.Graphics.FromImage(GetFormImage)

		' Get the device context for each Graphics.
		Dim result_dc As IntPtr = result_gr.GetHdc
		Dim form_dc As IntPtr

		' The source context matches the chosen size: GetWindowDC for the whole window, or the
		' form Graphics' context for the client area. The copy that follows starts at (15, 25) in
		' the source and is 25 by 35 pixels smaller than the bitmap, so an 800 by 600 form copies
		' 775 by 565 and leaves the bitmap's right and bottom edges undrawn.
		If with_decoration Then
			' Include the decoration.
			form_dc = GetWindowDC(frm.Handle)
		Else
			' Just the inside.
			form_dc = form_gr.GetHdc
		End If

		' Copy the form's image.
		BitBlt(result_dc, 0, 0, width - 25, height - 35, _
			form_dc, 15, 25, SRCCOPY)

		' Release the device context for each Graphics.
		result_gr.ReleaseHdc(result_dc)
		' Each context is released through the API that obtained it: ReleaseHdc for a Graphics
		' context and ReleaseDC for GetWindowDC. Both Graphics objects are then disposed, while
		' the returned bitmap belongs to the caller.
		If Not with_decoration Then
			form_gr.ReleaseHdc(form_dc)
		Else
			ReleaseDC(frm.Handle, form_dc)
		End If
		result_gr.Dispose()
		form_gr.Dispose()

	End Function
End Module
