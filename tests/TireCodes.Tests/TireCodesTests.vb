Imports System.Reflection

''' <summary>Jobs 1 to 4 and 14: the start, the sidewall code, the tire information and moving the window.</summary>
Public Class TireCodesTests

    <Fact>
    Public Sub StartShowsTheSplashForItsTimeThenTheMainWindowWithItsLabels()
        Run(Sub()
                Dim watch = Stopwatch.StartNew()
                subShowSplash()
                Assert.InRange(watch.ElapsedMilliseconds, 2900, 10000)
                Assert.Equal("TireCodes", frmSplash.labelProductName.Text)
                Assert.Equal("Version 1.0.0.0", frmSplash.labelVersion.Text)
                Assert.False(frmSplash.Visible)
                frmSplash.Dispose()

                Dim form = ShowMain()
                ' The main label joins the product name and the assembly version.
                Assert.Equal("TireCodes Version 1.0.0.0", form.labelProgNameVersion.Text)
                Assert.Equal("Copyright © 2015 ALRORIO", form.labelALRORIO.Text)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub ListsBuildTheSidewallCodeAndTheTypeChoosesTheLoadList()
        Run(Sub()
                Dim form = ShowMain()
                Choose(form, "P", "215", "65", "R", "15", "70", "H", "M+S")
                ' The markings join the lists in order. Type P, then width 215, "/" and aspect 65,
                ' then construction R and rim 15, then a space, load 70 with speed H, another
                ' space and M+S.
                Assert.Equal("P215/65R15 70H M+S", form.textboxMarkings.Text)

                ' Switching to LT swaps the load list to letters such as E and drops 70. The load
                ' slot is then empty, which leaves two spaces before H.
                form.comboboxType.SelectedItem = "LT"
                Dim loads = form.comboboxLoad.Items.Cast(Of String)().ToList()
                Assert.Contains("E", loads)
                Assert.DoesNotContain("70", loads)
                Assert.StartsWith("LT215/65R15  H", form.textboxMarkings.Text)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub GetTireInformationExplainsAPassengerTire()
        Run(Sub()
                Dim form = ShowMain()
                Choose(form, "P", "215", "65", "R", "15", "70", "H", "M+S")
                form.buttonCalculate.PerformClick()
                Assert.Equal("Passenger", form.textboxDispType.Text)
                ' 215 mm / 25.4 gives 8.46 inches.
                Assert.Equal("215 mm (8.46 inches)", form.textboxDispWidth.Text)
                Assert.Equal("65", form.textboxDispAspect.Text)
                Assert.Equal("Radial", form.textboxDispConstruction.Text)
                ' A 15-inch rim times 25.4 gives 381.0 mm.
                Assert.Equal("381.0 mm (15 inches)", form.textboxDispRimDiameter.Text)
                ' The sidewall height is width times aspect: 215 × 0.65 = 139.75 mm, which is 5.50
                ' inches.
                Assert.Equal("139.75 mm (5.50 inches)", form.textboxDispRimToRoadHeight.Text)
                ' The overall height is the rim plus two sidewalls: 381 + 2 × 139.75 = 660.50 mm,
                ' or 26.00 inches.
                Assert.Equal("660.50 mm (26.00 inches)", form.textboxDispTireHeight.Text)
                Assert.Equal("Load range:", form.labelDispLoad.Text)
                Assert.Equal("335 kg (739 lbs)", form.textboxDispLoad.Text)
                Assert.Equal("210 km/h (130 mph)", form.textboxDispSpeed.Text)
                Assert.Equal("Mud and Snow", form.textboxDispConditions.Text)

                ' A new choice clears the information shown for the old one.
                form.comboboxWidth.SelectedItem = "225"
                ' Changing any list resets each display box to a single space, not to empty.
                Assert.Equal(" ", form.textboxDispWidth.Text)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub GetTireInformationGivesAPlyRatingForALightTruck()
        Run(Sub()
                Dim form = ShowMain()
                Choose(form, "LT", "235", "75", "R", "16", "E", "S", "M+S")
                form.buttonCalculate.PerformClick()
                Assert.Equal("Light truck", form.textboxDispType.Text)
                ' For a light truck the load slot is a range letter, so the label reads as a ply
                ' rating, and E gives 10.
                Assert.Equal("Ply rating:", form.labelDispLoad.Text)
                Assert.Equal("10", form.textboxDispLoad.Text)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub DotCodeGivesTheWeekAndYearMadeFromItsLastFourDigits()
        Run(Sub()
                Dim form = ShowMain()
                ' Only the last four digits count: "0419" is week 04 of 2019. Two characters are
                ' too short, and week 55 cannot be a real week.
                Dim cases = {({"DOTU2LLLMLR0419", "Manufactured week 4 of year 2019"}), _
                             ({"12", "DOT code too short (length must be greater than 4)"}), _
                             ({"5519", "Manufacturing date cannot be determined"})}
                For Each dotAndDate In cases
                    form.textboxDOT.Text = dotAndDate(0)
                    form.buttonCalculate.PerformClick()
                    Assert.Equal(dotAndDate(1), form.textboxDispDOT.Text)
                Next
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub LeftDragMovesTheWindowUntilTheButtonIsUp()
        Run(Sub()
                Dim form = ShowMain()
                Dim start = form.Location
                Dim mouse = Sub(name As String, x As Integer, y As Integer)
                                ' The protected mouse handlers are invoked by reflection, so no
                                ' real cursor is needed.
                                GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance) _
                                    .Invoke(form, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
                            End Sub
                mouse("OnMouseDown", 10, 10)
                mouse("OnMouseMove", 40, 30)
                mouse("OnMouseUp", 40, 30)
                ' Pressing at (10,10) and moving to (40,30) shifts the window by the difference,
                ' 30 across and 20 down.
                Assert.Equal(New Point(start.X + 30, start.Y + 20), form.Location)
                mouse("OnMouseMove", 80, 80)
                ' After the button is up, further moves leave the window where it is.
                Assert.Equal(New Point(start.X + 30, start.Y + 20), form.Location)
                form.Dispose()
            End Sub)
    End Sub

End Class
