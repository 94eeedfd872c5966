' Designer-held half of a Windows Forms window that shows details of one movie. It declares the
' controls the window lays out, plus public fields that other code in the assembly can read and
' set. Every control is a Friend WithEvents field, so handlers elsewhere in the partial class can
' attach with Handles clauses, and same-assembly code can fill the controls directly. The
' constructor builds the controls through InitializeComponent. Dispose releases the components
' container before handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Movie_Details
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields rebind their Handles-clause handlers whenever they are reassigned.
    ''' Replacing a control object through one of these fields therefore moves its event wiring to
    ''' the new object rather than leaving it on the old one.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents backPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents taglineLabel As System.Windows.Forms.Label
    Friend WithEvents movieDetailsPanel As SolviRa.custom_Panel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents homepagePictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents trailerPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents directorLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents releaseDateLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents budgetLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents revenueLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents popularityLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents countryPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents countryPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents countryPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents countryPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents editMoviePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents genreLabel2 As System.Windows.Forms.Label
    Friend WithEvents tmdbPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ratingLabel2 As System.Windows.Forms.Label
    Friend WithEvents certificationPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents certificationPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents productionCompanyPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents runtimeLabel2 As System.Windows.Forms.Label
    Friend WithEvents posterPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Friend WithEvents overviewTextBox As SolviRa.custom_RichTextBox
    Friend WithEvents Custom_Panel2 As SolviRa.custom_Panel
    Friend WithEvents dateTimeLabel As System.Windows.Forms.Label
    Friend WithEvents Custom_Panel1 As SolviRa.custom_Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Custom_Panel3 As SolviRa.custom_Panel
    Friend WithEvents Custom_Panel4 As SolviRa.custom_Panel
    Friend WithEvents Custom_Panel5 As SolviRa.custom_Panel
    Friend WithEvents castTextBox As SolviRa.custom_RichTextBox
    Friend WithEvents characterTextBox As SolviRa.custom_RichTextBox
    Friend WithEvents StarRate1 As StarRateControl.StarRate
    Friend WithEvents imgResolutionLabel As System.Windows.Forms.Label
    Friend WithEvents backdropViewerPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents posterViewerPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents playPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents videoQualityPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents audioChannelPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateMoviePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents adultLabel As System.Windows.Forms.Label
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Seven separate ToolTip components are declared, one per field name, rather than one shared
    ''' ToolTip. Each keeps its own settings independently of the others.
    ''' </summary>
    Friend WithEvents moHomepage As System.Windows.Forms.ToolTip
    Friend WithEvents moTrailer As System.Windows.Forms.ToolTip
    Friend WithEvents moPlay As System.Windows.Forms.ToolTip
    Friend WithEvents moEdit As System.Windows.Forms.ToolTip
    Friend WithEvents moUpdate As System.Windows.Forms.ToolTip
    Friend WithEvents moPosters As System.Windows.Forms.ToolTip
    Friend WithEvents moBackdrops As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Custom_Panel6 As SolviRa.custom_Panel
    Friend WithEvents audioFormatPictureBox As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Neither string has an initializer, so both start as Nothing until something assigns them.
    ''' Readers should check for Nothing before use.
    ''' </summary>
    Public trailerID As String
    Public homepageURL As String
    ''' <summary>
    ''' The explicit = Nothing gives the same starting value a String field would get with no
    ''' initializer at all.
    ''' </summary>
    Public editProductionCompany As String = Nothing
    Public editCertification As String = Nothing
    ''' <summary>
    ''' An upper bound of 3 gives four slots, indices 0 to 3. That is the same count as the four
    ''' country picture boxes, and each slot starts as Nothing.
    ''' </summary>
    Public editCountries(3) As String

    Public clickedActorsName As String

#Region "Get Rid Of Movie"

    Public MovieName As String

    ''' <summary>
    ''' These two fields have no As clause, so they are typed Object, not String. Assignments are
    ''' not type-checked, and comparisons against them go through late binding.
    ''' </summary>
    Public moviePathPlusExt = ""
    Public previousMovieName = ""

    Public c As String = Nothing
    ''' <summary>
    ''' With neither an As clause nor an initializer, this field is an Object that starts as
    ''' Nothing.
    ''' </summary>
    Public sizes

#End Region

    ''' <summary>
    ''' InitializeComponent runs first, so the control fields are still Nothing before it returns.
    ''' Any code added here must come after the call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base Form is disposed even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The Nothing check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets Form release its own handle and child controls under
            ' the same rules.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
