Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents GasPowerChk As System.Windows.Forms.CheckBox
    Friend WithEvents RevGasPower As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub molx(ByRef mol As Double, ByRef xit As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub sub_auto(ByRef press As Double, ByRef temp As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub d2pdt(ByRef press As Double, ByRef temp As Double, ByRef m As Integer, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub stab_step1(ByRef press As Double, ByRef temp As Double, ByRef frx As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub dzofpt(ByRef press As Double, ByRef temp As Double, ByRef fdl As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub advtpd(ByRef press As Double, ByRef temp As Double, ByRef ph As Integer, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub dotpx(ByRef press As Double, ByRef temp As Double, ByRef dens As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub zotpx(ByRef press As Double, ByRef temp As Double, ByRef compr As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub hotpx(ByRef press As Double, ByRef temp As Double, ByRef entha As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub sotpx(ByRef press As Double, ByRef temp As Double, ByRef entro As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub cpotpx(ByRef press As Double, ByRef temp As Double, ByRef cp As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub cvotpx(ByRef press As Double, ByRef temp As Double, ByRef cp As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub wotpx(ByRef press As Double, ByRef temp As Double, ByRef sound As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub capvotpx(ByRef press As Double, ByRef temp As Double, ByRef isencoefv As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub captotpx(ByRef press As Double, ByRef temp As Double, ByRef isencoeft As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub rjtotpx(ByRef press As Double, ByRef temp As Double, ByRef jtcoef As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub uotpx(ByRef press As Double, ByRef temp As Double, ByRef inten As Double, ByRef XI As Double)
    End Sub

    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub gotpx(ByRef press As Double, ByRef temp As Double, ByRef gibbs As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub aotpx(ByRef press As Double, ByRef temp As Double, ByRef a_sum As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub isent_path(ByRef TIS As Double, ByRef P1 As Double, ByRef T1 As Double, ByRef P2 As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub revh3pt(ByRef T2 As Double, ByRef P1 As Double, ByRef T1 As Double, ByRef P2 As Double, ByRef EPOL As Double, ByRef HPOL As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub h3pt(ByRef P1 As Double, ByRef P2 As Double, ByRef T1 As Double, ByRef T2 As Double, ByRef ETAP As Double, ByRef HPOL As Double, ByRef XI As Double)
    End Sub
    <System.Runtime.InteropServices.DllImport("ISO20765_2_rev5a.dll", CharSet:=Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Overloads Shared Sub hpolt2_sd(ByRef P1 As Double, ByRef T2 As Double, ByRef T1 As Double, ByRef P2 As Double, ByRef ETAP As Double, ByRef HPOL As Double, ByRef XI As Double)
    End Sub
#End Region
End Class
