' Highlights whichever student-detail input control gains focus by setting its background to
' bisque, using one Enter handler shared by every listed field.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.data.SqlClient


Partial Public Class frmSTUDENTDATA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause binds this one routine to each listed control's Enter event, so sender is
    ''' always the control that just received focus; adding a new field means appending its Enter
    ''' event here.
    ''' </summary>
    Private Sub Text_ENTER(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rollnotxt.Enter, Nametxt.Enter, Admissiontxt.Enter, AdmissionClass.Enter, DOBTxt.Enter, _
        Firstlanguagetxt.Enter, Mediumtxt.Enter, Promotetxt.Enter, Scholarshiptxt.Enter, TCAppliedtxt.Enter, TCIssuedtxt.Enter, Releaveclasstxt.Enter, Releavedatetxt.Enter, Subcastetxt.Enter, Castetxt.Enter, Religiontxt.Enter, _
        Phonetxt.Enter, hosteljoindatetxt.Enter, hostelroomtxt.Enter, Busjoindatetxt.Enter, Tamilnametxt.Enter, busroutetxt.Enter, MailIDTxt.Enter, Gendertxt.Enter, Conducttxt.Enter, ADatetxt.Enter, Presentaddresstxt.Enter, Permanentaddresstxt.Enter, Fathertxt.Enter, Mothertxt.Enter, Fatherdetailstxt.Enter, Motherdetailstxt.Enter, Identity1Markstxt.Enter, Physicalstatustxt.Enter, Bloodtxt.Enter, _
        GraduateTxt.Enter, Marksinfotxt.Enter, Coursedetails1txt.Enter, Course1txt.Enter, Studytxt.Enter, Citytxt.Enter, Othertransporttxt.Enter, Identity2Markstxt.Enter, Generaltxt.Enter, Registernotxt.Enter, Vocationaltxt.Enter, TMRCodeNotxt.Enter, CertificateNotxt.Enter, aadhartxt.Enter, Incometxt.Enter
        ' Sender is typed Object, so BackColor is resolved by late binding at runtime; this needs
        ' Option Strict Off.
        sender.BACKCOLOR = Color.Bisque


    End Sub


End Class
