' Holds the text box controls of an ActiveReports 3 report as fields. The controls fall into
' numbered runs that share a prefix: txtT1Tsd, txtT1Tse, txtT1To and txtT1Dip. Two single
' controls, txtJyoutaiNo and txtPosition, come before the runs, and generic TextBox names sit
' between them. Declaring each field as Friend WithEvents lets code in the same assembly reach a
' control by name and lets Handles clauses attach to its events. The declarations create no
' objects, so each field stays Nothing until a control is assigned to it.
Partial Public Class ARptET_Sub_HRope_S1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' These two stand outside the numbered runs. The full DataDynamics.ActiveReports qualification
    ''' keeps the type unambiguous even where System.Windows.Forms is imported, since both
    ''' namespaces define a TextBox.
    ''' </summary>
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1Tsd run goes from 01 to 21 with zero-padded two-digit suffixes. Any code that
    ''' builds a field name from an index must pad it, so 7 becomes txtT1Tsd07.
    ''' </summary>
    Friend WithEvents txtT1Tsd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox22 follows the run's last member under a generic name. Its number matches no position
    ''' in any run, so the padded naming scheme cannot reach it.
    ''' </summary>
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1Tse run has the same 21 members, 01 through 21, as txtT1Tsd, so an index that is
    ''' valid for one of these runs is valid for the other.
    ''' </summary>
    Friend WithEvents txtT1Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox44, like TextBox22, sits between two runs under a generic name, outside the numbered
    ''' scheme.
    ''' </summary>
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1To run stops at 20, one short of the two runs above. An index of 21 has no field
    ''' here, so a loop from 1 to 21 across all three runs needs a separate bound for this one.
    ''' </summary>
    Friend WithEvents txtT1To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox45 sits between runs under a generic name, like TextBox22 and TextBox44.
    ''' </summary>
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1Dip run is the shortest, 01 through 06, so any index above 6 has no field here.
    ''' </summary>
    Friend WithEvents txtT1Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip06 As DataDynamics.ActiveReports.TextBox

End Class
