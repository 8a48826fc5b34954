Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field below is Nothing until InitializeComponent assigns it, so any setup code
    ''' that touches a control has to come after this call, never before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched, so the container is released only on an explicit Dispose. The
            ' container can also be Nothing when no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still releases its window handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This label and the fields that follow are declared WithEvents, which is what lets a Handles
    ''' clause on a method in this class attach to that control's events.
    ''' </summary>
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cylinder has two pairs of radius and height boxes: btngeocylsolve reads this second pair
    ''' whenever the cylinder mode is anything other than "area", including when no mode has been
    ''' picked yet.
    ''' </summary>
    Friend WithEvents txtgeocylradius2 As System.Windows.Forms.TextBox
    Friend WithEvents txtgeocylheight2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Opens the License form from its menu handler further down.
    ''' </summary>
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProbabilityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Opens the Probcoin form from its menu handler further down.
    ''' </summary>
    Friend WithEvents CointFlipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CodeplexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZallevikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region " Var's "
    ' Proportion's
    Dim prpnumbotright As String
    ''' <summary>
    ''' Working values are held as text rather than numbers, so a blank or non-numeric entry is
    ''' carried as it was typed. Fields that have never been assigned are Nothing, not an empty
    ''' string.
    ''' </summary>
    Dim prpnumbotleft As String
    ''' <summary>
    ''' Each proportion field is overwritten from its text box on every solve and again on Memory
    ''' Recall, so it holds the values of the last solve or recall rather than what is currently
    ''' typed.
    ''' </summary>
    Dim prpnumtopright As String
    Dim prpnumtopleft As String
    ''' <summary>
    ''' Holds whatever objprop.proportion returned, which is shown unchanged in prptxtanswer.
    ''' </summary>
    Dim prpanswer As String
    ''' <summary>
    ''' One solver object is created with the form and reused for every solve on this tab, so any
    ''' state it keeps carries over between solves.
    ''' </summary>
    Dim objprop As New proportion
    ' Fractions
    Dim frcnumbotleft As String
    ''' <summary>
    ''' The four fraction operands are filled from the boxes at solve time; the order in which they
    ''' are passed to objfrac.fraction differs from the order in which they are read, as noted at
    ''' the solve call.
    ''' </summary>
    Dim frcnumbotright As String
    Dim frcnumtopleft As String
    Dim frcnumtopright As String
    ''' <summary>
    ''' Holds the operation box's text at solve time; the toolbar buttons set it to "+", "-", "x" or
    ''' "/", and that text is passed on as it stands.
    ''' </summary>
    Dim frcoperation As String
    Dim frcanswer As String
    ''' <summary>
    ''' Same single-instance rule as the proportion solver: it lives as long as the form.
    ''' </summary>
    Dim objfrac As New Fractions
    ' Percent
    Dim prcmethonenumbone As String
    ''' <summary>
    ''' Each percent method has its own pair of inputs, and both pairs are passed to objprc.percent
    ''' on every solve, with prcmeth saying which pair applies.
    ''' </summary>
    Dim prcmethonenumbtwo As String
    Dim prcmethtwonumbone As String
    Dim prcmethtwonumbtwo As String
    ''' <summary>
    ''' Holds the text returned by objprc.percent for whichever method ran last.
    ''' </summary>
    Dim prcanswer As String
    ''' <summary>
    ''' Single instance kept for the life of the form, like the other solvers.
    ''' </summary>
    Dim objprc As New Percent
    ''' <summary>
    ''' Unlike the text fields this is an Integer, so before anything assigns it, it reads as 0
    ''' rather than Nothing.
    ''' </summary>
    Dim prcmeth As Integer
    ' Pythagorean theorem
    Dim pythvara As String
    ''' <summary>
    ''' The Pythagorean tab has two rows of three sides, a, b, c and a2, b2, c2, and all six are
    ''' passed to the solver together.
    ''' </summary>
    Dim pythvarb As String
    Dim pythvarc As String
    Dim pythvara2 As String
    Dim pythvarb2 As String
    Dim pythvarc2 As String
    ''' <summary>
    ''' Holds the result returned by objpyt.Pythagoras, shown unchanged in pyttxtanswer.
    ''' </summary>
    Dim pythanswer As String
    ''' <summary>
    ''' Created once with the form and shared by every solve on this tab.
    ''' </summary>
    Dim objpyt As New Pythagoreantheorem
    ' Geometry
    Dim objgeo As New geometry
    ''' <summary>
    ''' One geometry object serves the cone, cylinder and rectangle solves.
    ''' </summary>
    Dim georecperwidth As String
    Dim georecperlength As String
    Dim georecarelength As String
    Dim georecarewidth As String
    ''' <summary>
    ''' Filled from one of the two cylinder box pairs, chosen by geocylmode at solve time.
    ''' </summary>
    Dim geocylradius As String
    Dim geocylheight As String
    Dim geocneheight As String
    Dim geocneradius As String
    Dim geopyrbaselength As String
    Dim geopyrbaseheight As String
    Dim geopyrheight As String
    ''' <summary>
    ''' Each shape keeps its own mode string next to its own answer, so switching between shapes
    ''' does not overwrite another shape's last result.
    ''' </summary>
    Dim geopyrmode As String
    ''' <summary>
    ''' The rectangle mode is "Area" or "Perimeter" with capitals, while the cylinder mode below is
    ''' "area" or "volume" in lower case; the solve and recall code compares against these exact
    ''' spellings, so casing must be kept consistent.
    ''' </summary>
    Dim georecmode As String
    ''' <summary>
    ''' Stays Nothing until a cylinder box is ticked; a Nothing mode compares unequal to "area", so
    ''' the solve then reads the second box pair.
    ''' </summary>
    Dim geocylmode As String
    Dim geocnemode As String
    Dim geoprimode As String
    Dim geoprianswer As String
    Dim geocneanswer As String
    Dim georecanswer As String
    Dim geopyranswer As String
    ''' <summary>
    ''' Each shape's answer is kept separately so one shape's solve does not replace another shape's
    ''' shown result.
    ''' </summary>
    Dim geocylanswer As String
#End Region
#Region " Memory Variables "
    ''' <summary>
    ''' Each working field above has a copy here with an m prefix and the same type. A new working
    ''' value needs a matching field here, or it has nowhere to be stored and recalled.
    ''' </summary>
    Dim mprpnumbotright As String
    ''' <summary>
    ''' Filled only by Memory Store, emptied by Memory Clear and read back by Memory Recall.
    ''' </summary>
    Dim mprpnumbotleft As String
    Dim mprpnumtopright As String
    Dim mprpnumtopleft As String
    Dim mprpanswer As String
    Dim mfrcnumbotleft As String
    Dim mfrcnumbotright As String
    Dim mfrcnumtopleft As String
    Dim mfrcnumtopright As String
    Dim mfrcoperation As String
    Dim mfrcanswer As String
    ''' <summary>
    ''' The percent copies keep both method pairs, so a recall restores the inputs of both methods
    ''' at once.
    ''' </summary>
    Dim mprcmethonenumbone As String
    Dim mprcmethonenumbtwo As String
    Dim mprcmethtwonumbone As String
    Dim mprcmethtwonumbtwo As String
    Dim mprcanswer As String
    ''' <summary>
    ''' Kept as an Integer to match prcmeth, so a recall done before any store gives 0, while the
    ''' text copies give Nothing.
    ''' </summary>
    Dim mprcmeth As Integer
    ' Pythagorean theorem
    Dim mpythvara As String
    ''' <summary>
    ''' The Pythagorean copies cover all six sides and the answer.
    ''' </summary>
    Dim mpythvarb As String
    Dim mpythvarc As String
    Dim mpythvara2 As String
    Dim mpythvarb2 As String
    Dim mpythvarc2 As String
    Dim mpythanswer As String
    ' Geometry
    Dim mgeorecperwidth As String
    Dim mgeorecperlength As String
    Dim mgeorecarelength As String
    Dim mgeorecarewidth As String
    Dim mgeocylradius As String
    Dim mgeocylheight As String
    Dim mgeocneheight As String
    Dim mgeocneradius As String
    Dim mgeopyrbaselength As String
    Dim mgeopyrbaseheight As String
    Dim mgeopyrheight As String
    Dim mgeopyrmode As String
    ''' <summary>
    ''' The mode copies let a recall restore which cylinder and rectangle box is ticked and which
    ''' cylinder box pair the values go back to.
    ''' </summary>
    Dim mgeorecmode As String
    Dim mgeocylmode As String
    Dim mgeocnemode As String
    Dim mgeoprimode As String
    Dim mgeoprianswer As String
    Dim mgeocneanswer As String
    Dim mgeorecanswer As String
    Dim mgeopyranswer As String
    Dim mgeocylanswer As String
#End Region

    ' Proportion: the toolbar marks a box as the unknown "a".
    Private Sub prpbtnvartopleft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prpbtnvartopleft.Click
        ' The text "a" is passed to the solver unchanged with the other boxes; nothing here stops
        ' several boxes from holding "a" at the same time.
        prptxttopleft.Text = "a"
    End Sub

    Private Sub prpbtnvartopright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prpbtnvartopright.Click
        prptxttopright.Text = "a"
    End Sub

    Private Sub prpbtnvarbotleft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prpbtnvarbotleft.Click
        prptxtbotleft.Text = "a"
    End Sub

    Private Sub prpbtnvarbotright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prpbtnvarbotright.Click
        prptxtbotright.Text = "a"
    End Sub

    ''' <summary>
    ''' Clears only the proportion boxes and puts back the "Answer" placeholder; the working fields
    ''' keep the last solve's values, so a Memory Store right after a clear still stores those
    ''' values.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        prptxttopleft.Text = ""
        prptxttopright.Text = ""
        prptxtbotleft.Text = ""
        prptxtbotright.Text = ""
        prptxtanswer.Text = "Answer"
    End Sub

    Private Sub prpbtnsolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prpbtnsolve.Click
        ' The boxes are copied into the fields just before the call, so the fields always match
        ' what was solved, which is also what Memory Store later copies.
        prpnumtopleft = prptxttopleft.Text
        prpnumtopright = prptxttopright.Text
        prpnumbotleft = prptxtbotleft.Text
        prpnumbotright = prptxtbotright.Text
        ' Argument order is top-left, top-right, bottom-left, bottom-right.
        prpanswer = objprop.proportion(prpnumtopleft, prpnumtopright, prpnumbotleft, prpnumbotright)
        prptxtanswer.Text = prpanswer
    End Sub

    ' Fractions: the toolbar picks the operation.
    Private Sub frcbtnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frcbtnadd.Click
        ' The operation is chosen by writing its symbol into the combo box, which is what the
        ' solve handler reads.
        frccmbobxop.Text = "+"
    End Sub

    Private Sub frcbtndivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frcbtndivide.Click
        frccmbobxop.Text = "/"
    End Sub

    Private Sub frcbtnsubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frcbtnsubtract.Click
        frccmbobxop.Text = "-"
    End Sub

    Private Sub frcbtnmultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frcbtnmultiply.Click
        ' Multiplication is marked by the letter "x", not "*".
        frccmbobxop.Text = "x"
    End Sub

    ''' <summary>
    ''' Clears the four fraction boxes and the answer but leaves the chosen operation in the combo
    ''' box.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        frctxttopleft.Text = ""
        frctxttopright.Text = ""
        frctxtbotleft.Text = ""
        frctxtbotright.Text = ""
        frctxtanswer.Text = "Answer"
    End Sub

    Private Sub frcbtnsolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frcbtnsolve.Click
        frcnumtopleft = frctxttopleft.Text
        frcnumtopright = frctxttopright.Text
        frcnumbotleft = frctxtbotleft.Text
        frcnumbotright = frctxtbotright.Text
        frcoperation = frccmbobxop.Text
        ' The bottom pair is passed first here: bottom-left, bottom-right, top-left, top-right,
        ' then the operation, which differs from the order the boxes are read in.
        frcanswer = objfrac.fraction(frcnumbotleft, frcnumbotright, frcnumtopleft, frcnumtopright, frcoperation)
        frctxtanswer.Text = frcanswer
    End Sub

    ' Percents: method 1 is "... is what % of ...", method 2 is "What is ... % of ...".
    Private Sub prcbtnsolveone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prcbtnsolveone.Click
        ' Only method one's pair is read here; method two's pair keeps its value from the last
        ' method-two solve or recall, or stays Nothing, and is still passed along.
        prcmethonenumbone = prctxtmethonenumbone.Text
        prcmethonenumbtwo = prctxtmethonebumbtwo.Text
        ' prcmeth has to be set before prcsolve is called, because prcsolve reads the field rather
        ' than taking it as an argument.
        prcmeth = 1
        prcsolve()
    End Sub

    Private Sub prcbtnsolvetwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prcbtnsolvetwo.Click
        prcmethtwonumbone = prctxtmethtwonumbone.Text
        prcmethtwonumbtwo = prctxtmethtwonumbtwo.Text
        prcmeth = 2
        prcsolve()
    End Sub

    ''' <summary>
    ''' Shared by both percent buttons; it assumes the caller has already filled its input pair and
    ''' set prcmeth to 1 or 2.
    ''' </summary>
    Private Sub prcsolve()
        prcanswer = objprc.percent(prcmethonenumbone, prcmethonenumbtwo, prcmethtwonumbone, prcmethtwonumbtwo, prcmeth)
        prctxtanswer.Text = prcanswer
    End Sub

    ''' <summary>
    ''' Clears the boxes only; the percent working fields keep their last values until the next
    ''' solve.
    ''' </summary>
    Private Sub prcbtnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prcbtnclear.Click
        prctxtmethonenumbone.Text = ""
        prctxtmethonebumbtwo.Text = ""
        prctxtmethtwonumbone.Text = ""
        prctxtmethtwonumbtwo.Text = ""
        prctxtanswer.Text = "Answer"
    End Sub

    ' Pythagorean theorem: "x" marks the unknown side.
    Private Sub ptybtnsolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ptybtnsolve.Click
        pythvara = pyttxta.Text
        pythvarb = pyttxtb.Text
        pythvarc = pyttxtc.Text
        pythvara2 = pyttxta2.Text
        pythvarb2 = pyttxtb2.Text
        pythvarc2 = pyttxtc2.Text
        ' The six sides are passed in the order a, b, c, a2, b2, c2, each as the text the user
        ' typed.
        pythanswer = objpyt.Pythagoras(pythvara, pythvarb, pythvarc, pythvara2, pythvarb2, pythvarc2)
        pyttxtanswer.Text = pythanswer
    End Sub

    Private Sub pytbtnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pytbtnclear.Click
        pyttxta.Text = ""
        pyttxtb.Text = ""
        pyttxtc.Text = ""
        pyttxta2.Text = ""
        pyttxtb2.Text = ""
        pyttxtc2.Text = ""
        pyttxtanswer.Text = "Answer"
    End Sub

    ' Geometry: a ticked box picks the mode of its shape and lets it be solved.
    Private Sub btngeocnesolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeocnesolve.Click
        ' The cone has no mode to pick, so it reads its two boxes directly and passes height
        ' before radius.
        geocneheight = txtgeocneheight.Text
        geocneradius = txtgeocneradius.Text
        geocneanswer = objgeo.cone(geocneheight, geocneradius)
        txtgeocneanswer.Text = geocneanswer
    End Sub

    ''' <summary>
    ''' These handlers use Click, which a user's click raises but setting Checked in code does not,
    ''' so the unticking below and the ticks set by Memory Recall never run the other box's handler.
    ''' Example: ticking area sets mode "area", unticks volume and enables solve; unticking area
    ''' again leaves the mode at "area" but disables solve, since neither box is ticked.
    ''' </summary>
    Private Sub chbgeocylare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbgeocylare.Click
        If chbgeocylare.Checked Then
            geocylmode = "area"
            chbgeocylvol.Checked = False
        End If
        ' The solve button is enabled only while one of the two boxes is ticked.
        btngeocylsolve.Enabled = chbgeocylare.Checked Or chbgeocylvol.Checked
    End Sub

    Private Sub chbgeocylvol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbgeocylvol.Click
        If chbgeocylvol.Checked Then
            geocylmode = "volume"
            chbgeocylare.Checked = False
        End If
        btngeocylsolve.Enabled = chbgeocylare.Checked Or chbgeocylvol.Checked
    End Sub

    Private Sub btngeocylsolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeocylsolve.Click
        ' The mode decides which box pair the radius and height come from, so the two pairs can
        ' hold different values at once.
        If geocylmode = "area" Then
            geocylradius = txtgeocylradius.Text
            geocylheight = txtgeocylheight.Text
        Else
            geocylradius = txtgeocylradius2.Text
            geocylheight = txtgeocylheight2.Text
        End If
        ' Arguments are radius, height and mode, with the solver method spelled cylindar.
        geocylanswer = objgeo.cylindar(geocylradius, geocylheight, geocylmode)
        txtgeocylanswer.Text = geocylanswer
    End Sub

    ''' <summary>
    ''' Same exclusive-tick rule as the cylinder boxes, but the mode strings are capitalised.
    ''' </summary>
    Private Sub chbgeorecare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbgeorecare.Click
        If chbgeorecare.Checked Then
            georecmode = "Area"
            chbgeorecper.Checked = False
        End If
        btngeorecsolve.Enabled = chbgeorecare.Checked Or chbgeorecper.Checked
    End Sub

    Private Sub chbgeorecper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbgeorecper.Click
        If chbgeorecper.Checked Then
            georecmode = "Perimeter"
            chbgeorecare.Checked = False
        End If
        btngeorecsolve.Enabled = chbgeorecare.Checked Or chbgeorecper.Checked
    End Sub

    ''' <summary>
    ''' All four rectangle boxes are read whatever the mode, and the mode passed last tells the
    ''' solver which pair to use.
    ''' </summary>
    Private Sub btngeorecsolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeorecsolve.Click
        georecarelength = txtgeorecarelength.Text
        georecarewidth = txtgeorecarewidth.Text
        georecperlength = txtgeorecperlength.Text
        georecperwidth = txtgeorecperwidth.Text
        georecanswer = objgeo.rectangle(georecarelength, georecarewidth, georecperlength, georecperwidth, georecmode)
        txtgeorecanswer.Text = georecanswer
    End Sub

    ' Menus
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Calls the per-tab clear handlers directly, passing this menu's sender and e, which those
    ''' handlers do not use. Only the boxes change; the working fields, the memory copies, the
    ''' operation box and the geometry ticks keep their values.
    ''' </summary>
    Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem.Click
        ToolStripButton1_Click(sender, e)
        ToolStripButton2_Click(sender, e)
        prcbtnclear_Click(sender, e)
        pytbtnclear_Click(sender, e)
        ' The Geo tab has no clear button of its own.
        txtgeocneheight.Text = ""
        txtgeocneradius.Text = ""
        txtgeocneanswer.Text = "Answer"
        txtgeocylradius.Text = ""
        txtgeocylheight.Text = ""
        txtgeocylradius2.Text = ""
        txtgeocylheight2.Text = ""
        txtgeocylanswer.Text = "Answer"
        txtgeorecarelength.Text = ""
        txtgeorecarewidth.Text = ""
        txtgeorecperlength.Text = ""
        txtgeorecperwidth.Text = ""
        txtgeorecanswer.Text = "Answer"
    End Sub

    Private Sub MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MToolStripMenuItem.Click
        ' Copies each working field into its m-prefixed copy. Strings are immutable, so later
        ' solves that reassign the working fields leave this snapshot as it was.
        mprpnumbotright = prpnumbotright
        mprpnumbotleft = prpnumbotleft
        mprpnumtopright = prpnumtopright
        mprpnumtopleft = prpnumtopleft
        mprpanswer = prpanswer
        mfrcnumbotleft = frcnumbotleft
        mfrcnumbotright = frcnumbotright
        mfrcnumtopleft = frcnumtopleft
        mfrcnumtopright = frcnumtopright
        mfrcoperation = frcoperation
        mfrcanswer = frcanswer
        mprcmethonenumbone = prcmethonenumbone
        mprcmethonenumbtwo = prcmethonenumbtwo
        mprcmethtwonumbone = prcmethtwonumbone
        mprcmethtwonumbtwo = prcmethtwonumbtwo
        mprcanswer = prcanswer
        ' Stores which percent method was used last along with the inputs of both methods.
        mprcmeth = prcmeth
        mpythvara = pythvara
        mpythvarb = pythvarb
        mpythvarc = pythvarc
        mpythvara2 = pythvara2
        mpythvarb2 = pythvarb2
        mpythvarc2 = pythvarc2
        mpythanswer = pythanswer
        mgeorecperwidth = georecperwidth
        mgeorecperlength = georecperlength
        mgeorecarelength = georecarelength
        mgeorecarewidth = georecarewidth
        mgeocylradius = geocylradius
        mgeocylheight = geocylheight
        mgeocneheight = geocneheight
        mgeocneradius = geocneradius
        mgeorecmode = georecmode
        mgeocylmode = geocylmode
        mgeocneanswer = geocneanswer
        mgeorecanswer = georecanswer
        mgeocylanswer = geocylanswer
    End Sub

    Private Sub MToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MToolStripMenuItem1.Click
        ' Resets every copy to its value before any store: Nothing for text and 0 for the method
        ' number. The working fields and boxes are not touched, so the screen does not change
        ' until a recall.
        mprpnumbotright = Nothing
        mprpnumbotleft = Nothing
        mprpnumtopright = Nothing
        mprpnumtopleft = Nothing
        mprpanswer = Nothing
        mfrcnumbotleft = Nothing
        mfrcnumbotright = Nothing
        mfrcnumtopleft = Nothing
        mfrcnumtopright = Nothing
        mfrcoperation = Nothing
        mfrcanswer = Nothing
        mprcmethonenumbone = Nothing
        mprcmethonenumbtwo = Nothing
        mprcmethtwonumbone = Nothing
        mprcmethtwonumbtwo = Nothing
        mprcanswer = Nothing
        ' Uses 0 because this copy is an Integer and cannot be Nothing.
        mprcmeth = 0
        mpythvara = Nothing
        mpythvarb = Nothing
        mpythvarc = Nothing
        mpythvara2 = Nothing
        mpythvarb2 = Nothing
        mpythvarc2 = Nothing
        mpythanswer = Nothing
        mgeorecperwidth = Nothing
        mgeorecperlength = Nothing
        mgeorecarelength = Nothing
        mgeorecarewidth = Nothing
        mgeocylradius = Nothing
        mgeocylheight = Nothing
        mgeocneheight = Nothing
        mgeocneradius = Nothing
        mgeorecmode = Nothing
        mgeocylmode = Nothing
        mgeocneanswer = Nothing
        mgeorecanswer = Nothing
        mgeocylanswer = Nothing
    End Sub

    ''' <summary>
    ''' Works in two passes: it first copies memory into the working fields and then pushes the
    ''' working fields into the controls, so the second pass depends on the first having run. A
    ''' recall with nothing stored sets text boxes to Nothing, which shows them empty, answers
    ''' included, instead of "Answer".
    ''' </summary>
    Private Sub MemoryRecallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoryRecallToolStripMenuItem.Click
        prpnumbotright = mprpnumbotright
        prpnumbotleft = mprpnumbotleft
        prpnumtopright = mprpnumtopright
        prpnumtopleft = mprpnumtopleft
        prpanswer = mprpanswer
        frcnumbotleft = mfrcnumbotleft
        frcnumbotright = mfrcnumbotright
        frcnumtopleft = mfrcnumtopleft
        frcnumtopright = mfrcnumtopright
        frcoperation = mfrcoperation
        frcanswer = mfrcanswer
        prcmethonenumbone = mprcmethonenumbone
        prcmethonenumbtwo = mprcmethonenumbtwo
        prcmethtwonumbone = mprcmethtwonumbone
        prcmethtwonumbtwo = mprcmethtwonumbtwo
        prcanswer = mprcanswer
        ' Restored for completeness; each percent solve button sets prcmeth again before solving.
        prcmeth = mprcmeth
        pythvara = mpythvara
        pythvarb = mpythvarb
        pythvarc = mpythvarc
        pythvara2 = mpythvara2
        pythvarb2 = mpythvarb2
        pythvarc2 = mpythvarc2
        pythanswer = mpythanswer
        georecperwidth = mgeorecperwidth
        georecperlength = mgeorecperlength
        georecarelength = mgeorecarelength
        georecarewidth = mgeorecarewidth
        geocylradius = mgeocylradius
        geocylheight = mgeocylheight
        geocneheight = mgeocneheight
        geocneradius = mgeocneradius
        georecmode = mgeorecmode
        geocylmode = mgeocylmode
        geocneanswer = mgeocneanswer
        georecanswer = mgeorecanswer
        geocylanswer = mgeocylanswer

        ' Second pass: the controls are refreshed from the working fields just restored.
        prptxtbotright.Text = prpnumbotright
        prptxtbotleft.Text = prpnumbotleft
        prptxttopright.Text = prpnumtopright
        prptxttopleft.Text = prpnumtopleft
        prptxtanswer.Text = prpanswer
        frctxtbotleft.Text = frcnumbotleft
        frctxtbotright.Text = frcnumbotright
        frctxttopleft.Text = frcnumtopleft
        frctxttopright.Text = frcnumtopright
        ' Restores the operation so the next fraction solve uses the stored symbol.
        frccmbobxop.Text = frcoperation
        frctxtanswer.Text = frcanswer
        prctxtmethonenumbone.Text = prcmethonenumbone
        prctxtmethonebumbtwo.Text = prcmethonenumbtwo
        prctxtmethtwonumbone.Text = prcmethtwonumbone
        prctxtmethtwonumbtwo.Text = prcmethtwonumbtwo
        prctxtanswer.Text = prcanswer
        pyttxta.Text = pythvara
        pyttxtb.Text = pythvarb
        pyttxtc.Text = pythvarc
        pyttxta2.Text = pythvara2
        pyttxtb2.Text = pythvarb2
        pyttxtc2.Text = pythvarc2
        pyttxtanswer.Text = pythanswer
        txtgeorecperwidth.Text = georecperwidth
        txtgeorecperlength.Text = georecperlength
        txtgeorecarelength.Text = georecarelength
        txtgeorecarewidth.Text = georecarewidth
        ' The first = assigns and the second compares, so each box is ticked only when the mode
        ' matches its exact spelling. Example: "Perimeter" gives area False and perimeter True;
        ' Nothing leaves both unticked.
        chbgeorecare.Checked = georecmode = "Area"
        chbgeorecper.Checked = georecmode = "Perimeter"
        ' Needed because setting Checked in code does not raise Click, so the tick handlers that
        ' normally update the solve button do not run.
        btngeorecsolve.Enabled = chbgeorecare.Checked Or chbgeorecper.Checked
        txtgeorecanswer.Text = georecanswer
        ' The cylinder's values go back to the boxes that btngeocylsolve read them from.
        If geocylmode = "area" Then
            txtgeocylradius.Text = geocylradius
            txtgeocylheight.Text = geocylheight
        Else
            txtgeocylradius2.Text = geocylradius
            txtgeocylheight2.Text = geocylheight
        End If
        ' Same pattern for the cylinder, using the lower-case mode strings.
        chbgeocylare.Checked = geocylmode = "area"
        chbgeocylvol.Checked = geocylmode = "volume"
        ' Recomputed here for the same reason as the rectangle solve button.
        btngeocylsolve.Enabled = chbgeocylare.Checked Or chbgeocylvol.Checked
        txtgeocylanswer.Text = geocylanswer
        ' The cone has no mode, so only its two inputs and its answer are put back.
        txtgeocneheight.Text = geocneheight
        txtgeocneradius.Text = geocneradius
        txtgeocneanswer.Text = geocneanswer
    End Sub

    Private Sub CointFlipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CointFlipToolStripMenuItem.Click
        ' Uses the form's default instance, so repeated clicks show the same form while it is
        ' open.
        Probcoin.Show()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        ' Same default-instance behaviour as the coin flip form.
        License.Show()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' The title and version come from the application's assembly information.
        MsgBox(My.Application.Info.Title & " " & My.Application.Info.Version.ToString, MsgBoxStyle.Information)
    End Sub

    Private Sub ProjectPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjectPageToolStripMenuItem.Click
        ' Opens the default browser on the project's page.
        System.Diagnostics.Process.Start("https://www.example.org/")
    End Sub
End Class
