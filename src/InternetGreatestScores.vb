' Declares the fields of a Windows Forms window that shows tables of user names, locations and
' scores, plus the data-access objects that fill them. The text boxes form columns of ten, and
' each table repeats the same three-column pattern under its own prefix or suffix: none, S with
' Sub, MC with MultChUser, TimesTables, and MCMultipL1. Labels and two buttons sit alongside. The
' SQL fields at the end are instance fields, so every method of a given form shares one
' connection, adapter, command pair and DataSet for as long as that window exists. No behaviour is
' declared here; the fields only name what methods and event handlers work with.
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InternetGreatestScores
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods of this class attach handlers to these controls with Handles
    ''' clauses. Assigning a new control to a field unhooks the handlers from the old control and
    ''' hooks them to the new one. Renaming a field therefore breaks every Handles clause and every
    ''' assignment that uses the old name. Each column is declared from 9 down to 1, then its
    ''' unnumbered box. The order of field declarations has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents UserName9 As System.Windows.Forms.TextBox
    Friend WithEvents UserName8 As System.Windows.Forms.TextBox
    Friend WithEvents UserName7 As System.Windows.Forms.TextBox
    Friend WithEvents UserName6 As System.Windows.Forms.TextBox
    Friend WithEvents UserName5 As System.Windows.Forms.TextBox
    Friend WithEvents UserName4 As System.Windows.Forms.TextBox
    Friend WithEvents UserName3 As System.Windows.Forms.TextBox
    Friend WithEvents UserName2 As System.Windows.Forms.TextBox
    Friend WithEvents UserName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The unnumbered box is the tenth slot of this column, so code that walks the column must
    ''' handle it apart from the numbered 1 to 9.
    ''' </summary>
    Friend WithEvents UserName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so a new field named UserLocation would clash
    ''' with this Userlocation column rather than sit beside it.
    ''' </summary>
    Friend WithEvents Userlocation9 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation8 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation7 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation6 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation5 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation4 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation3 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation2 As System.Windows.Forms.TextBox
    Friend WithEvents Userlocation1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The unnumbered Userlocation box lines up with UserName and UserScore, which end their
    ''' columns the same way.
    ''' </summary>
    Friend WithEvents Userlocation As System.Windows.Forms.TextBox
    Friend WithEvents UserScore9 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore8 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore7 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore6 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore5 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore4 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore3 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore2 As System.Windows.Forms.TextBox
    Friend WithEvents UserScore1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UserScore As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label2, UserNameLoggedinLabel and Labels 6 to 8 are plain labels with no paired text box, so
    ''' they hold only display text.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UserNameLoggedinLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The S columns use a Sub suffix for the unnumbered slot, as in UserScoreSub, instead of a
    ''' bare name. Any lookup that builds a control name from a prefix and a number must add this
    ''' case: slot 3 is SUserScore3, but the tenth slot is UserScoreSub, not SUserScore.
    ''' </summary>
    Friend WithEvents SUserScore9 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore8 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore7 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore6 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore5 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore4 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore3 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore2 As System.Windows.Forms.TextBox
    Friend WithEvents SUserScore1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UserScoreSub As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation9 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation8 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation7 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation6 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation5 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation4 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation3 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation2 As System.Windows.Forms.TextBox
    Friend WithEvents SUserLocation1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents UserLocationSub As System.Windows.Forms.TextBox
    Friend WithEvents SUserName9 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName8 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName7 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName6 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName5 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName4 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName2 As System.Windows.Forms.TextBox
    Friend WithEvents SUserName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UserNameSub As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button1 is the only button declared before refreshBtn, and its click handler, if any, is
    ''' bound through its WithEvents field like the text boxes.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The MC columns are numbered 1 to 10 with no unnumbered box, unlike the columns above. A loop
    ''' that handles those columns as blank plus 1 to 9 would miss UserScoreMC10 here and look for a
    ''' UserScoreMC field that does not exist.
    ''' </summary>
    Friend WithEvents UserScoreMC10 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC9 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC8 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC7 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC6 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC5 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC4 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC3 As System.Windows.Forms.TextBox
    Friend WithEvents UserScoreMC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UserScoreMC1 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC10 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC9 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC8 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC7 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC6 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC5 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC4 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC3 As System.Windows.Forms.TextBox
    Friend WithEvents UserLocationMC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents UserLocationMC1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The user-name column of this table uses the MultChUser prefix, so its names do not share a
    ''' stem with UserLocationMC and UserScoreMC even though all three run from 1 to 10.
    ''' </summary>
    Friend WithEvents MultChUser10 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser9 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser8 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser7 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser6 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser5 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser4 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser3 As System.Windows.Forms.TextBox
    Friend WithEvents MultChUser2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MultChUser1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels 16 to 54 have no paired text box.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' refreshBtn is the second button on the form.
    ''' </summary>
    Friend WithEvents refreshBtn As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TimesTables columns use the abbreviations Sc and Loc and return to the blank-plus-1-to-9
    ''' pattern, so slot 10 is the unnumbered TimesTablesSc, TimesTablesLoc or TimesTablesUserName.
    ''' </summary>
    Friend WithEvents TimesTablesSc9 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc8 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc7 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc6 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc5 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc4 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc3 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc2 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesSc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TimesTablesSc As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc9 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc8 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc7 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc6 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc5 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc4 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc3 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc2 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesLoc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TimesTablesLoc As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName9 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName8 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName7 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName6 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName5 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName4 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName2 As System.Windows.Forms.TextBox
    Friend WithEvents TimesTablesUserName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TimesTablesUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' The MCMultipL1 columns follow the same blank-plus-1-to-9 pattern and the same Sc and Loc
    ''' abbreviations as the TimesTables columns, so code that works for one of these tables can be
    ''' reused for the other by changing the prefix.
    ''' </summary>
    Friend WithEvents MCMultipL1Sc9 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc8 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc7 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc6 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc5 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc4 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc3 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc2 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Sc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents MCMultipL1Sc As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc9 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc8 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc7 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc6 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc5 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc4 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc3 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc2 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1Loc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents MCMultipL1Loc As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName9 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName8 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName7 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName6 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName5 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName4 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName3 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName2 As System.Windows.Forms.TextBox
    Friend WithEvents MCMultipL1UserName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents MCMultipL1UserName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label15 is declared after the other controls, but field order has no effect on how it is
    ''' placed or drawn.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label

    ''' <summary>
    ''' MaxRows and inc are Integer fields and start at 0 when the form is constructed, until some
    ''' method assigns them.
    ''' </summary>
    Dim MaxRows As Integer
    Dim inc As Integer
    ''' <summary>
    ''' con starts as Nothing. A SqlConnection that has been opened stays open until it is closed or
    ''' disposed, and because this is a field it can outlive the method that opened it.
    ''' </summary>
    Dim con As SqlConnection
    ''' <summary>
    ''' dbProvider and dbSource are plain strings that start as Nothing, and nothing in these
    ''' declarations ties them to con.
    ''' </summary>
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' ds is the only data field created by its declaration, when the form instance is built. The
    ''' same DataSet is reused by every method of the form. Filling a table with a name that already
    ''' exists adds rows to it instead of replacing them, unless the table is cleared first or has a
    ''' primary key. For example, two fills of ten rows each into an uncleared table with no key
    ''' leave twenty rows.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' da starts as Nothing and must be given a command or a query and a connection before it can
    ''' fill ds.
    ''' </summary>
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' sql holds query text for later assignment to a command or adapter. It starts as Nothing, so
    ''' it must be set before use.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' cmd and cmd1 are two separate command fields, so two statements can be prepared against con
    ''' and kept at once. Each starts as Nothing until assigned.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim cmd1 As SqlCommand
End Class
