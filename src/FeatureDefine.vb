''' <summary>
''' Holds shared definitions: enumerations for version, development identifier and user access
''' level, a supported version range, and a factory for a placeholder CatForm. The range bounds are
''' ADIVersion members, so reordering that enum changes what the bounds denote.
''' </summary>
Public Class FeatureDefine

    ''' <summary>
    ''' The bounds are the enum's first and last members, so the range spans every defined version.
    ''' </summary>
    Public Shared ReadOnly Property MIN_VERSION As ADIVersion    = ADIVersion.v_1_00
    Public Shared ReadOnly Property MAX_VERSION As ADIVersion    = ADIVersion.v_1_12

    Public Enum ADIVersion As Integer
        v_1_00	
        v_1_01
        v_1_02
        v_1_03
        v_1_04
        v_1_05
        v_1_06
        v_1_07
        v_1_08
        v_1_09
        v_1_10
        v_1_11
        v_1_12
    End Enum

    ''' <summary>
    ''' Name: FullName
    ''' Version: x.xx.xx.xxx
    ''' Heading: Support/Project Lead    
    ''' </summary>
    Public Enum DevelopmentID As Integer
        ''' <summary>
        ''' Values are implicit: this member is 0 and later ones equal their suffixes, so only
        ''' GANT_36 actually holds 36.
        ''' </summary>
        Hagertom_36		
        Etowah_01
        Floyd_02
        Cobb_03
        Lanier_04
        Seminole_05	
        Oconee_06	
        Chatuge_07
        Hartwell_08	
        Chattahoochee_09	
        Allatoona_10	
        Carters_11
        West_Point_12 'Ciscoe(?)
        Burton_13
        Walter_S_George_14	'Walter F George	
        Blackshear_15	
        Sidney_Lanier_16	
        Andrews_Swamp_17	
        David_K_Stewart_18	'/Barnwell?
        Harry_S_Truman_19	
        Lake_Cunningham_20
        Clarence_Cannon_21
        Mark_Twain_22	
        Raystown_23
        Lake_Ouachita_24	
        Beltzville_25	
        Blue_Marsh_26	
        Coffman_27	
        Locks_Dams_28
        Mobile_29	
        Montgomery_30
        Pittsburgh_31
        Prayer_Rock_32	
        Red_River_33	
        Robert_D_Bailey_34	
        Allegheny_35	

        GANT_36	
        Digital_37	
        ITS_38
    End Enum
    ''' <summary>
    ''' originally made in v0.30.44
    ''' </summary>
    Public Enum UserAccess As Integer
        Baddy
        Guest
        Tech
        Super
        Witch
    End Enum

    ''' <summary>
    ''' Each call returns a new instance, so callers can change it without affecting other
    ''' placeholders.
    ''' </summary>
    Public Shared Function GetCatNullForm() As CatForm
        Return New CatForm With {.Name = "--", .Level = 0}
    End Function
End Class
