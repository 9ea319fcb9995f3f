' Shows the exam subjects of the class given by ClassID in the DGV grid and lets each one be
' edited. LoadSUBPRODUCT queries Master_Examsubject for that class, writes a bold coloured header
' row for the class, then one row per subject, storing the subject ID in each row's Tag. Clicking
' a row's Edit Subject cell passes that Tag to EditSection, which opens frmADDExamsubject
' prefilled from the database, writes changes back with an UPDATE on OK, and reloads the grid.
' EditClass follows the same load, dialog, update and reload path for a Master_Class record.
' ClassID must be set before the form loads, since the load handler reads it.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Public Class frmshowSubject

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Public Groupname As String = ""
    Public AccountType As String = ""
    Public TMembers As Integer = 0
    Public DTS As New DataTable
    Public Typeofdata As String = ""
    ''' <summary>
    ''' Maps each subject ID to the grid row index it was written to during loading.
    ''' </summary>
    Dim DCList As New SortedList
    ''' <summary>
    ''' Filters the subject query; with the default 0 only subjects whose class is 0 are listed.
    ''' </summary>
    Public ClassID As Integer = 0

    Private Sub frmSTUDENTMASTER_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then

            End If
        End If
    End Sub

    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT("")
    End Sub

    Sub LoadSUBPRODUCT(ByVal Str As String)
        Try
            Try
                ' Clearing first makes a reload replace the rows rather than append; the inner Try
                ' lets loading continue if clearing fails.
                DGV.Rows.Clear()
            Catch ex As Exception

            End Try
            Dim DT As New DataTable
            Dim I As Integer = 0
            Dim CP As String = ""
            DT = General_Class.Get_Datatable("SELECT ID as SectionID, [Name],Class as ClassID,(select Name from Master_Class where s.Class =ID) as Class,(select ControllerName from Master_Class where s.Class =ID) as Code,[Subjectcode],[Min],[Max],[Remarks] FROM [Master_Examsubject] s where class='" & ClassID & "'  Order By  Code,Name")
            For G As Integer = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Dim fg As String = "Class"
                ' A header is written when the class name changes. Because the query filters to
                ' one ClassID, this normally fires only at G=0.
                If CP <> DT.Rows(G)(fg) Or G = 0 Then
                    DGV.Rows.Add()
                    DGV.Rows(I).DefaultCellStyle.BackColor = Color.LightGreen
                    DGV.Rows(I).DefaultCellStyle.ForeColor = Color.Brown
                    DGV.Rows(I).Cells(Me.SClass.Name).Value = DT.Rows(G)(fg)
                    DGV.Rows(I).Cells(Me.Category.Name).Value = DT.Rows(G)("Code")
                    ' The header row's Tag holds the class ID, but its GEdit cell stays empty, so
                    ' clicks on it open no dialog.
                    DGV.Rows(I).Tag = DT.Rows(G)("ClassID")
                    DGV.Rows(I).Cells(Me.SClass.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    DGV.Rows(I).DefaultCellStyle.Font = New Font(Me.DGV.Font, FontStyle.Bold)
                    I = I + 1
                End If
                CP = DT.Rows(G)(fg)
                DGV.Rows(I).Tag = DT.Rows(G)("SectionID")
                Dim SectionId As Integer = DGV.Rows(I).Tag
                ' Only the first row index seen for an ID is kept.
                If DCList.Contains(SectionId) = False Then
                    DCList.Add(SectionId, I)
                End If
                ' Numbering uses G, so header rows are not counted: subjects read 1, 2, 3 beneath
                ' the header.
                DGV.Rows(I).HeaderCell.Value = (G + 1).ToString
                DGV.Rows(I).Cells(Me.SClass.Name).Value = DT.Rows(G)("Name")
                DGV.Rows(I).Cells(Me.Category.Name).Value = DT.Rows(G)("SubjectCode")
                DGV.Rows(I).Cells(Me.Min.Name).Value = DT.Rows(G)("Min")
                DGV.Rows(I).Cells(Me.Max.Name).Value = DT.Rows(G)("Max")
                DGV.Rows(I).Cells(Me.GEdit.Name).Value = "Edit Subject"
                I = I + 1
            Next
            DGV.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            ' Only subject rows carry this text. Val turns the Tag into a number, so an empty Tag
            ' gives 0.
            If DGV.Rows(e.RowIndex).Cells(Me.GEdit.Name).Value = "Edit Subject" Then
                EditSection(CInt(Val(DGV.Rows(e.RowIndex).Tag)))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmSTUDENTMASTER_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub

    Sub EditClass(ByVal ID As Integer)
        Try
            Dim DT As DataTable = General_Class.Get_Datatable("select Name,ControllerName,Remarks from Master_Class Where ID=" & ID & "")
            Using EGI As New frmAddClass
                With EGI
                    EGI.Nametxt.Text = DT.Rows(0)("Name")
                    EGI.Remarkstxt.Text = DT.Rows(0)("Remarks").ToString()
                    EGI.Controllertxt.Text = DT.Rows(0)("ControllerName").ToString()
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' Single quotes are doubled so text such as O'Neil stays inside the SQL
                        ' string literals.
                        General_Class.Cmd_Execute("Update Master_Class Set Name='" & .Nametxt.Text.Replace("'", "''") & "',ControllerName='" & .Controllertxt.Text.Replace("'", "''") & "',Remarks='" & .Remarkstxt.Text.Replace("'", "''") & "' Where ID='" & ID & "'")
                    End If
                End With
                ' Runs whether the dialog was confirmed or cancelled.
                LoadSUBPRODUCT("")
            End Using
        Catch ex As Exception

        End Try
    End Sub


    Sub EditSection(ByVal ID As Integer)
        Try
            ' If no row matches, the row lookup throws and the dialog
            ' is never shown.
            Dim DT As DataTable = General_Class.Get_Datatable("SELECT  ID,Name,SubjectCode,Min,Max,Remarks FROM Master_Examsubject sh Where ID='" & ID & "'")
            ' Columns are read by position in the SELECT order: 1 Name, 2 SubjectCode, 3 Min, 4
            ' Max, 5 Remarks.
            Dim Name As String = DT.Rows(0)(1).ToString()
            Dim SubjectCode As String = DT.Rows(0)(2).ToString()
            Dim Min As String = DT.Rows(0)(3).ToString()
            Dim Max As String = DT.Rows(0)(4).ToString()
            Dim Remakrs As String = DT.Rows(0)(5).ToString()

            Using EGI As New frmADDExamsubject
                With EGI
                    EGI.Nametxt.Text = Name
                    EGI.Nametxt.Tag = Name
                    EGI.Subjectcodetxt.Text = SubjectCode
                    EGI.MinMarktxt.Text = Min
                    EGI.MaxMarktxt.Text = Max
                    EGI.Remarkstxt.Text = Remakrs
                    EGI.TITLELabel.Text = Name

                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' Val reads only the leading number, so "45.5" saves 45.5, "40x" saves 40
                        ' and "abc" saves 0.
                        General_Class.Cmd_Execute("Update Master_Examsubject Set Name='" & EGI.Nametxt.Text.Replace("'", "''") & "',Subjectcode='" & EGI.Subjectcodetxt.Text.Replace("'", "''") & "',Min='" & Val(EGI.MinMarktxt.Text) & "' ,Max='" & Val(EGI.MaxMarktxt.Text) & "'  ,Remarks='" & EGI.Remarkstxt.Text.Replace("'", "''") & "' Where ID='" & ID & "'")
                    End If
                End With
            End Using
            ' The grid is rebuilt even after Cancel. Any exception here or above is swallowed and
            ' the form stays as it was.
            LoadSUBPRODUCT("")
        Catch ex As Exception

        End Try
    End Sub


End Class
