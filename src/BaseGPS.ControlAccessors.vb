Imports System.Runtime.CompilerServices
Imports TD.SandDock

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGrpAltitudeSimulation(o As Object) As Object
        Return DirectCast(o, BaseGPS).grpAltitudeSimulation
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHiddenFilePathLabel(o As Object) As Object
        Return DirectCast(o, BaseGPS).lblHiddenWPLFilePath
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbSelectedPort(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDegreesInputBox1(o As Object) As Object
        Return DirectCast(o, BaseGPS).DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDegreesInputBox2(o As Object) As Object
        Return DirectCast(o, BaseGPS).DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtCourse(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtAltitude(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtVelocity(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdMagVar(o As Object) As Object
        Return DirectCast(o, BaseGPS).udMagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLblEw(o As Object) As Object
        Return DirectCast(o, BaseGPS).lblEW
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdUtcOffset(o As Object) As Object
        Return DirectCast(o, BaseGPS).udUTCOffset
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDateTimePicker1(o As Object) As Object
        Return DirectCast(o, BaseGPS).DateTimePicker1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDateTimePicker2(o As Object) As Object
        Return DirectCast(o, BaseGPS).DateTimePicker2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptNormal(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNormal
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptAuto(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbAuto
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptNavigate(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNavigate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptSync(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbSync
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFrame4(o As Object) As Object
        Return DirectCast(o, BaseGPS).Frame4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkXte(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkRmb(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNavComboBox1(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbXTEmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNavComboBox2(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMBmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptNative(o As Object) As Object
        Return DirectCast(o, BaseGPS).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptP(o As Object) As Object
        Return DirectCast(o, BaseGPS).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtStrP(o As Object) As Object
        Return DirectCast(o, BaseGPS).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDescriptionTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbDesc
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbPdop(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbPdop
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbHdop(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbHdop
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbVdop(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbVdop
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbHeight(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbHeight
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbSats(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbSats
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptFix0(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix0
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptFix1(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptFix2(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkGps(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGPS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkWaas(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkWAAS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtBearing(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtDist(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbDist
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtXte(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtSteer(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbSteer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbInterval(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdPosUpdate(o As Object) As Object
        Return DirectCast(o, BaseGPS).udPosUpdate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkGll(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGLL
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkRmc(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkVtg(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkVTG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkZda(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkZDA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkGga(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGGA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkGsa(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGSA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkGsv(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGSV
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkDtm(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkDTM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkChecksum(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbGllMode(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbGLLmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbRmcMode(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMCmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboMode3(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbVTGmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboMode4(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbGGAmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboMode5(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbStatus
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboMode6(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbNavStatRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox01(o As Object) As Object
        Return DirectCast(o, BaseGPS).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox02(o As Object) As Object
        Return DirectCast(o, BaseGPS).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox03(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix0
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox04(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox05(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox06(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNormal
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox07(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbAuto
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox08(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNavigate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckBox09(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbSync
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox01(o As Object) As Object
        Return DirectCast(o, BaseGPS).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox02(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox03(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox04(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox05(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbDist
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox06(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox07(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbSteer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHeadingTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetControl01(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGPS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetControl02(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkWAAS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption01(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGLL
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption02(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption03(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkVTG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption04(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkZDA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption05(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGGA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption06(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGSA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption07(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGSV
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption08(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption09(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption10(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkDTM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOption11(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox01(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbGLLmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox02(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMCmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox03(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbVTGmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox04(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbGGAmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox05(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbStatus
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox06(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbXTEmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox07(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMBmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox08(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbNavStatRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTxtUdpLog(o As Object) As Object
        Return DirectCast(o, BaseGPS).lblPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToolTip(o As Object) As Object
        Return DirectCast(o, BaseGPS).ToolTip1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFileRadioButton(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbAuto
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFileRadioButton2(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNavigate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOffRadioButton(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNormal
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetManualRadioButton(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbSync
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOpenFileDialog(o As Object) As Object
        Return DirectCast(o, BaseGPS).OpenFileDialog1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseCopyTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseCopyTextBox2(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearingNextWPRhumbline
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDistanceTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbDist
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeBaseUpdate(o As Object) As Object
        Return DirectCast(o, BaseGPS).BaseUpdateTimer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCustomTalkerRadio(o As Object) As Object
        Return DirectCast(o, BaseGPS).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTalkerTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFixQualityRadio1(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix0
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFixQualityRadio3(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDifferentialRadio(o As Object) As Object
        Return DirectCast(o, BaseGPS).optFix2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGllCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGLL
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGllModeCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbGLLmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStatusCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbStatus
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAddDataCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRmcCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRmcModeCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMCmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbSpeed(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbHeading(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNavStatusCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbNavStatRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVtgCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkVTG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVtgModeCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbVTGmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetZdaCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkZDA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGgaCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGGA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGgaQualityCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbGGAmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbAltitude(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGsaCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGSA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabSatellites(o As Object) As Object
        Return DirectCast(o, BaseGPS).tabSatellites
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSatelliteList(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGPS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltSatelliteList(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkWAAS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGsvCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGSV
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDtmCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkDTM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNavigationRadio(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNavigate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRmbCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRmbModeCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMBmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbCrossTrackError(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbSteerDirection(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbSteer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbRange(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbDist
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbBearing(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbClosingVelocity(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbVMG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetXteCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetXteModeCombo(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbXTEmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRadioButton1(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNormal
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRadioButton2(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbNavigate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRadioButton3(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbAuto
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSlaveRadioButton(o As Object) As Object
        Return DirectCast(o, BaseGPS).rbSync
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputControl1(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputControl2(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkRMB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputControl3(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbXTEmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputControl4(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMBmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputControl5(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInputControl6(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbNavStatRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox1(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox2(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbBearingNextWPRhumbline
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox3(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbSteer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox4(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbDist
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox5(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBox6(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbVMG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRudderTextBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).tbRudder
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltLoopCheckBox(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkAltLoop
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdAltIncreaseSeconds(o As Object) As Object
        Return DirectCast(o, BaseGPS).udAltIncreaseSeconds
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdAltDecreaseSeconds(o As Object) As Object
        Return DirectCast(o, BaseGPS).udAltDecreaseSeconds
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdAltLevelSeconds(o As Object) As Object
        Return DirectCast(o, BaseGPS).udAltLevelSeconds
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBox1(o As Object) As Object
        Return DirectCast(o, BaseGPS).cmbRMCmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckedListBox1(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkGPS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckedListBox2(o As Object) As Object
        Return DirectCast(o, BaseGPS).chkWAAS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField01(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField02(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField03(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField04(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).Description
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField05(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).DegreesInputBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField06(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).DegreesInputBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField07(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField08(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField09(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbAltitude
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField10(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).DateTimePicker2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField11(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).DateTimePicker1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField12(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).udUTCOffset
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField13(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbMagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField14(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).lblEW
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField15(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbPDOP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField16(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbHDOP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField17(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbVDOP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField18(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbHeight
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField19(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbSats
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField20(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).optFix0
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField21(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).optFix1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField22(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).optFix2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField23(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGPS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField24(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkWAAS
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField25(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField26(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbDist
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField27(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField28(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbSteer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField29(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbselectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField30(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField31(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGLL
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField32(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField33(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkVTG
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField34(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkZDA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField35(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGGA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField36(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGSA
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField37(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkGSV
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField38(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkXTE
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField39(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkRMB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField40(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkDTM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField41(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).chkCheckSum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField42(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbGLLmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField43(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbRMCmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField44(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbVTGmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField45(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbGGAmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField46(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbStatus
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField47(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbXTEmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField48(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbRMBmode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField49(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbNavStatRMC
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField50(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).WPLFilePath
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField51(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).rbNormal
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField52(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).rbAuto
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField53(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).rbNavigate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField54(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).rbSync
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowField55(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).udPosUpdate
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGpsRowId(gpsRow As Object) As Object
        Return DirectCast(gpsRow, dsInstruments.dtGPSRow).ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboMode3Text(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbVTGmode = CInt(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboMode4(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbGGAmode = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboMode5(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbStatus = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboMode6(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbNavStatRMC = CStr(Value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNavComboIndex1(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbXTEmode = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNavComboIndex2(gpsRow As Object, Value As Integer)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).cmbRMBmode = Value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFilePathText(gpsRow As Object, value As Object)
        DirectCast(gpsRow, dsInstruments.dtGPSRow).WPLFilePath = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLatLonDecimals(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).DecimalsLatLon
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVersion230Setting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).Version230
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetKilometersSetting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).Kilometers
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNauticalMilesSetting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).NauticalMiles
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDiffAgeText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).DiffAge
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDiffStationText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).DiffStation
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLocalDatumCode(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).LocalDatumCode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubdivisionText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).Subdivision
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLatOffsetText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).LatOffset
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNsSetting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).NorthSouth
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLonOffsetText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).LonOffset
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEwSetting(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).EastWest
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltOffsetText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).AltOffset
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetReferenceDatumText(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).RefDatumCode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysOption(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveNeverOption(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveNever
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskOption(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableRows(table As Object) As Object
        Return DirectCast(table, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertStringToBoolean(value As Object) As Boolean
        Return CBool(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlVisible(control As Object, value As Boolean)
        DirectCast(control, Control).Visible = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlText(control As Object, value As Object)
        DirectCast(control, Control).Text = CStr(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetText(control As Object, value As Object)
        DirectCast(control, Control).Text = CStr(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(textBox As Object, value As Object)
        DirectCast(textBox, TextBox).Text = CStr(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelText(label As Object, value As Object)
        DirectCast(label, Label).Text = CStr(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlText(control As Object) As Object
        Return DirectCast(control, Control).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlEnabled(control As Object, value As Boolean)
        DirectCast(control, Control).Enabled = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetEnabled(control As Object, value As Boolean)
        DirectCast(control, Control).Enabled = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboBoxItems(comboBox As Object) As Object
        Return DirectCast(comboBox, ComboBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPortSelection(o As Object, comboBox As Object)
        DirectCast(o, BaseGPS).cmbSelectedPort = DirectCast(comboBox, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUpDownValue(upDown As Object, value As Object)
        DirectCast(upDown, NumericUpDown).Value = CDec(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNumericUpDownValue(upDown As Object, value As Decimal)
        DirectCast(upDown, NumericUpDown).Value = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareStringsWithOption(first As Object, second As Object, textCompare As Boolean) As Integer
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(CStr(first), CStr(second), textCompare)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControlTabText(dockControl As Object) As Object
        Return DirectCast(dockControl, DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedContext() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetWplPathLabel(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).lblWpPath
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function InvokeMainUpdate(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).SandDockManager1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ListDockControls(manager As Object) As DockControl()
        Return DirectCast(manager, SandDockManager).GetDockControls()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadDockSituation(dockControl As Object) As DockSituation
        Return DirectCast(dockControl, DockControl).DockSituation
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemText(item As Object, value As Object)
        DirectCast(item, ToolStripItem).Text = CStr(value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTreeNodes(treeView As Object) As Object
        Return DirectCast(treeView, TreeView).Nodes
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FindTreeNodes(nodes As Object, key As Object, searchAllChildren As Boolean) As Object
        Return DirectCast(nodes, TreeNodeCollection).Find(CStr(key), searchAllChildren)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedTreeNode(treeView As Object, node As Object)
        DirectCast(treeView, TreeView).SelectedNode = DirectCast(node, TreeNode)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNodeText(node As Object) As Object
        Return DirectCast(node, TreeNode).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ApplyToNode(node As Object)
        DirectCast(node, TreeNode).Remove()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SplitText(text As Object, separators As Char()) As String()
        Return CStr(text).Split(separators)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckBoxChecked(radioButton As Object, value As Boolean)
        DirectCast(radioButton, RadioButton).Checked = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckedState(checkBox As Object, value As Boolean)
        DirectCast(checkBox, CheckBox).Checked = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRadioButtonChecked(radioButton As Object, value As Boolean)
        DirectCast(radioButton, RadioButton).Checked = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertToDate(value As Object) As Date
        Return CDate(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertRowValue(value As Object) As Integer
        Return CInt(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedItem(comboBox As Object, index As Object)
        DirectCast(comboBox, ComboBox).SelectedIndex = CInt(index)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetListItem(list As Object, index As Integer) As Object
        Return DirectCast(list, ArrayList)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ParseNumber(value As Object) As Double
        Return Val(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNow() As Date
        Return DateTime.Now
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToUpperText(text As Object) As Object
        Return UCase(CStr(text))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToInt(value As Decimal) As Integer
        Return CInt(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function TruncateDecimal(value As Decimal) As Decimal
        Return Decimal.Truncate(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function TrimText(text As Object) As Object
        Return Trim(CStr(text))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPageText(tabPage As Object) As Object
        Return DirectCast(tabPage, TabPage).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedTab(tabControl As Object) As Object
        Return DirectCast(tabControl, TabControl).SelectedTab
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetItems(listBox As Object) As Object
        Return DirectCast(listBox, CheckedListBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetItemCount(items As Object) As Integer
        Return DirectCast(items, ListBox.ObjectCollection).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetItemAt(items As Object, index As Integer) As Object
        Return DirectCast(items, ListBox.ObjectCollection)(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckState(listBox As Object, index As Integer) As CheckState
        Return DirectCast(listBox, CheckedListBox).GetItemCheckState(index)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckState(listBox As Object, index As Integer, value As CheckState)
        DirectCast(listBox, CheckedListBox).SetItemCheckState(index, value)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedIndex(listBox As Object) As Integer
        Return DirectCast(listBox, ListBox).SelectedIndex
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessageBox(text As Object, caption As Object, buttons As MessageBoxButtons) As DialogResult
        Return MessageBox.Show(CStr(text), CStr(caption), buttons)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ComputeSine(value As Double) As Double
        Return Math.Sin(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ComputeCosine(value As Double) As Double
        Return Math.Cos(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AbsoluteValue(value As Double) As Double
        Return Math.Abs(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToDoubleValue(value As Decimal) As Double
        Return CDbl(value)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function SubtractValues(first As Decimal, second As Decimal) As Decimal
        Return first - second
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadCourse(courseAndDistance As Object) As Decimal
        Return DirectCast(courseAndDistance, CourseAndDistance).Course
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadDistance(courseAndDistance As Object) As Decimal
        Return DirectCast(courseAndDistance, CourseAndDistance).Distance
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub InvokeBridgeAction(owner As Object, description As Object, portIndex As Integer, sentence As Object, checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(CStr(owner), CStr(description), portIndex, CStr(sentence), checksum)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboText(comboBox As Object) As Object
        Return DirectCast(comboBox, ComboBox).Text
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AssignRowValue(value As Object, listBox As Object)
        ' The inverse of ReadExternalEntry: one check state digit per item.
        For index As Integer = 0 To DirectCast(listBox, CheckedListBox).Items.Count - 1
            DirectCast(listBox, CheckedListBox).SetItemCheckState(index, CType(Val(Mid(CStr(value), index + 1, 1)), CheckState))
        Next
    End Sub

End Class
