''' <summary>
''' Gives names to the numeric error codes of the CAD objects, grouped under comments by the object
''' or module each set belongs to. Each group takes its own block of numbers, so the size of a code
''' tells which group's list to search for its name. Codes up to 15000 are literal Short values. The
''' 16000 and 17000 series are built as a Short base plus an offset and typed Integer. Nothing here
''' runs, so changing a value changes what every comparison against that name matches.
''' </summary>
Module CADErrCode

    ' -------------------------------------------
    ' VISICADControl and VISICADDocument Members
    ' -------------------------------------------

    ' CAD Common Error Codes
    Public Const V_NOERROR As Short = 0
    ''' <summary>
    ''' Codes 0 to 10 form the shared block. Zero is success, and VOA_ERROR_NO_ERRORS further down
    ''' repeats that zero; it is the only value two constants here share.
    ''' </summary>
    Public Const V_INTERNALERROR As Short = 1
    Public Const V_OUTOFMEMORY As Short = 2
    Public Const V_NOTIMPLEMENTED As Short = 3
    Public Const V_BADPARAMETER As Short = 4
    Public Const V_SOLIDERROR As Short = 5
    Public Const V_NORESULT As Short = 6
    Public Const V_BADELEMENTTYPE As Short = 7
    Public Const V_STRINGTOOLONG As Short = 8
    ''' <summary>
    ''' Despite the VOA prefix, 9 and 10 sit in the shared block and not in the 17000 series, so a
    ''' range test on 17000 and up will not catch them.
    ''' </summary>
    Public Const VOA_NOTENOUGHPARAMETERS As Short = 9
    Public Const VOA_DATAALREADYEXISTS As Short = 10

    ' CADArc
    Public Const VARC_ERR_RADIUS_ZERO As Short = 100


    ' CADDatabase Errors
    Public Const VDB_BADDBKEY As Short = 200
    ''' <summary>
    ''' From here each object group owns one hundred block: database 200 to 208, list 300 to 302,
    ''' polyline 400 to 401, B-spline 500 to 503, profile 600 to 602 and symbol 700. The hundreds
    ''' digit of a code in this range therefore names the group whose constants it belongs to.
    ''' </summary>
    Public Const VDB_NOPARENT As Short = 201
    Public Const VDB_MISSWORKELEMENT As Short = 202
    Public Const VDB_MISSWORKATTRIBUTE As Short = 203
    Public Const VDB_BADATTRIBUTE As Short = 204
    Public Const VDB_BADELEMENT As Short = 205
    Public Const VDB_BADDATA As Short = 206
    Public Const VDB_MISSINWORKMATRIX As Short = 207
    Public Const VDB_MACHININGELEMENT As Short = 208

    ' CADList
    Public Const VLST_NOTINITIALIZED As Short = 300
    Public Const VLST_BADITEMTYPE As Short = 301
    Public Const VLST_BADKEY As Short = 302

    ' Polyline
    Public Const VPL_NOTINITIALIZED As Short = 400
    Public Const VPL_BADLISTTYPE As Short = 401

    ' BSplineCurve
    Public Const VBS_NOTINITIALIZED As Short = 500
    Public Const VBS_BADLISTTYPE As Short = 501
    Public Const VBS_BADDATA As Short = 502
    Public Const VBS_BADLIST As Short = 503

    ' CADProfile
    Public Const VPF_MISSINGDBKEYLIST As Short = 600
    Public Const VPF_MISSINGCHILDSLIST As Short = 601
    Public Const VPF_BADLISTTYPE As Short = 602

    ' CADSymbolDefinition
    Public Const VSY_MISSINGDBKEYLIST As Short = 700

    'Geo
    Public Const VGEO_BADLISTTYPE As Short = 800
    ''' <summary>
    ''' The first Geo run is 800 to 805, then 806 to 809 are skipped and the numbering resumes at
    ''' 810, so a code in that gap matches no constant here.
    ''' </summary>
    Public Const VGEO_NORESULT As Short = 801
    Public Const VGEO_MISSOPERANDLIST As Short = 802
    Public Const VGEO_BADOPERANDNUMBER As Short = 803
    Public Const VGEO_BADOPERANDTYPE As Short = 804
    Public Const VGEO_NOACTION As Short = 805
    Public Const VGEO_NO_INTERSECTION_POINT As Short = 810
    Public Const VGEO_PSERROR As Short = 811
    Public Const VGEO_VECTORNULL As Short = 812
    ''' <summary>
    ''' Codes 901 to 924 line up with the VOA_ERROR series by offset: subtract 900 here or 17000
    ''' there and similar names meet. For example, VGEO_LINES_NORMAL 901 pairs with
    ''' VOA_ERROR_LINES_NORMAL 17001, and VGEO_IDENTICAL_CIRCLES 924 pairs with 17024, though some
    ''' names are spelled differently, such as POINTATCENTRE against POINT_AT_CENTER.
    ''' </summary>
    Public Const VGEO_LINES_NORMAL As Short = 901
    Public Const VGEO_COINCIDENT_POINTS As Short = 902
    Public Const VGEO_NOT_COPLANER As Short = 903
    Public Const VGEO_NO_TANGENCY As Short = 904
    Public Const VGEO_LINE_LENGTH_ZERO As Short = 905
    Public Const VGEO_NO_INTERSECTION As Short = 906
    Public Const VGEO_POINTS_ON_STRAIGHT_LINE As Short = 907
    Public Const VGEO_POINT_MUST_LIE_ON_PRIM As Short = 908
    Public Const VGEO_LINES_PARA As Short = 909
    Public Const VGEO_BAD_PARAMETERVALUES As Short = 910
    Public Const VGEO_POINT_ON_LINE As Short = 911
    ''' <summary>
    ''' 912 breaks the offset pairing: there is no VOA_ERROR constant at 17012.
    ''' </summary>
    Public Const VGEO_LINETHRUCENTRE As Short = 912
    Public Const VGEO_RADIUS_ZERO As Short = 913
    Public Const VGEO_CONCENTRIC_CIRCLES As Short = 914
    Public Const VGEO_SAME_START_END_ANGLE As Short = 915
    Public Const VGEO_POINTATCENTRE As Short = 916
    Public Const VGEO_ARC_LENGTH_ZERO As Short = 917
    Public Const VGEO_POLYGON_3_SIDES As Short = 918
    Public Const VGEO_POLYGON_EVEN_SIDES As Short = 919
    Public Const VGEO_POLYGON_FILLET_TOO_LARGE As Short = 920
    Public Const VGEO_GEOMETRY_IMPOSSIBLE As Short = 921
    Public Const VGEO_INVALID_ELEMENT As Short = 922
    Public Const VGEO_IDENTICAL_ELLIPSES As Short = 923
    Public Const VGEO_IDENTICAL_CIRCLES As Short = 924

    ' CADViews

    Public Const VVW_ALREADYEXISTING As Short = 1000

    ' CADGraph Errors

    Public Const VGR_MISSINGDBKEYLIST As Short = 1101
    ''' <summary>
    ''' The graph group starts at 1101, not 1100, while views hold 1000 alone in the block below it.
    ''' </summary>
    Public Const VGR_MISSINGCHILDSLIST As Short = 1102
    Public Const VGR_BADLISTTYPE As Short = 1103

    'CADSolidFactory
    Public Const VSF_NORESULT As Short = 10000
    ''' <summary>
    ''' These solid factory codes are separate from the later VOA_ERROR codes with similar wording.
    ''' VSF_NOUNION is 10008 and VOA_ERROR_NO_UNION is 17118, VSF_CORRUPTEDBODIES is 10009 and
    ''' VOA_ERROR_CORRUPTED_BODIES is 17119, so a check against one never matches the other.
    ''' </summary>
    Public Const VSF_BADBODYNUMBER As Short = 10001
    Public Const VSF_BADSURFACEDATA As Short = 10002
    Public Const VSF_UNEQUALIZABLE_CURVES As Short = 10003
    Public Const VSF_CANTPERFORMBLEND As Short = 10004
    Public Const VSF_CANTPERFORMEXTRUSION As Short = 10005
    Public Const VSF_CANTPERFORMSWING As Short = 10006
    Public Const VSF_CANTPERFORMREPLACEMENT As Short = 10007
    Public Const VSF_NOUNION As Short = 10008
    Public Const VSF_CORRUPTEDBODIES As Short = 10009
    Public Const VSF_SELFINTERSECTING As Short = 10010

    'Bodys
    Public Const VBODY_MISSATTRIBUTE As Short = 10100

    'Face

    Public Const VFACE_NORMALUNDEFINED As Short = 10300

    'CADDimensions
    Public Const VDIM_BADDBKEY As Short = 10200
    ''' <summary>
    ''' Declaration order is not numeric order: dimensions use 10200 to 10204, between bodies at
    ''' 10100 and faces at 10300, even though they are declared after faces.
    ''' </summary>
    Public Const VDIM_MISSAPPPOINT As Short = 10201
    Public Const VDIM_MISSELEMENT As Short = 10202
    Public Const VDIM_BADSTDTYPE As Short = 10203
    Public Const VDIM_BADDIMTYPE As Short = 10204

    ' CADScalarDataArray

    Public Const VSD_NOTINITIALIZED As Short = 11000
    ''' <summary>
    ''' The 11000s continue the one hundred block rule: scalar data 11000, extra attributes 11100,
    ''' then 11200 to 11700 for the groups below that carry no heading comment.
    ''' </summary>
    Public Const VSD_BADVERTEXINDEX As Short = 11001
    Public Const VSD_BADKNOTINDEX As Short = 11002

    'CADExtraAttributes

    Public Const VEA_NOTINITIALIZED As Short = 11100
    Public Const VEA_APPENDFAILED As Short = 11101
    Public Const VEA_ATTACHFAILED As Short = 11102
    Public Const VEA_BADLISTTYPE As Short = 11103
    Public Const VEA_MISSTABLENAME As Short = 11104
    Public Const VEA_DRAWTABLEFAILED As Short = 11105
    Public Const VEA_BADKEY As Short = 11106

    ''' <summary>
    ''' These unheaded groups each take the next hundred block after extra attributes, up to 11700,
    ''' and the next code after them is 15000.
    ''' </summary>
    Public Const VED_NOTALLVERTICES As Short = 11200
    Public Const VED_CANTCREATE As Short = 11201

    Public Const VVX_NOVERTEX As Short = 11300

    Public Const VAPP_BADINDEX As Short = 11400
    Public Const VAPP_ALREADYEXISTING As Short = 11401
    Public Const VAPP_TOOMANYLAYERS As Short = 11402
    Public Const VAPP_LAYERNOTFOUND As Short = 11403
    Public Const VAPP_AXMODULELOADERROR As Short = 11404
    Public Const VAPP_AXMODULENOTFOUND As Short = 11405
    Public Const VAPP_NOTINITIALIZED As Short = 11406
    Public Const VAPP_NOTFOUND As Short = 11407
    Public Const VAPP_NOT_LICENCED As Short = 11408

    Public Const VWPL_COINCIDENTPOINTS As Short = 11500
    Public Const VWPL_THIRDPOINTONXAXIS As Short = 11501

    Public Const VAD_NODEFINEDATTRIBUTE As Short = 11600

    Public Const VAB_NOATTACHEDATTRIBUTE As Short = 11700

    '********************************** V14 **********************************
    ' CADFaceCursor
    Public Const VFC_CYCLEEMPTY As Short = 15000

    '********************************** V15 **********************************
    ' New Global ErrorBase Constant
    Public Const VEL_ERROR_BASE As Short = 16000

    ' Element error Codes (New VEL module)
    Public Const VEL_ERROR_BAD_PARAMETERS As Integer = VEL_ERROR_BASE + 1
    ''' <summary>
    ''' Adding the Short base to an Integer literal yields an Integer, which is why these constants
    ''' are typed Integer. The series runs from 16001 to 16016, and the base value 16000 itself is
    ''' not paired with a name in it.
    ''' </summary>
    Public Const VEL_ERROR_GENERAL_ERROR As Integer = VEL_ERROR_BASE + 2
    ''' <summary>
    ''' FALSE is 16003 and TRUE is 16007, both nonzero. A test that only asks whether the code
    ''' differs from V_NOERROR will treat both as failures, so they have to be compared exactly.
    ''' </summary>
    Public Const VEL_ERROR_FALSE As Integer = VEL_ERROR_BASE + 3
    Public Const VEL_ERROR_IS_A_LINE As Integer = VEL_ERROR_BASE + 4
    Public Const VEL_ERROR_IS_CLOSED As Integer = VEL_ERROR_BASE + 5
    Public Const VEL_ERROR_NOT_YET_IMPLEMENTED As Integer = VEL_ERROR_BASE + 6
    Public Const VEL_ERROR_TRUE As Integer = VEL_ERROR_BASE + 7
    Public Const VEL_ERROR_START_END_DOES_NOT_EXIST As Integer = VEL_ERROR_BASE + 8
    Public Const VEL_ERROR_NOT_ON_ELEMENT As Integer = VEL_ERROR_BASE + 9
    Public Const VEL_ERROR_ELEMENT_IS_A_POINT As Integer = VEL_ERROR_BASE + 10
    Public Const VEL_ERROR_BAD_TYPE As Integer = VEL_ERROR_BASE + 11
    Public Const VEL_ERROR_NOT_ENOUGH_MEMORY As Integer = VEL_ERROR_BASE + 12
    Public Const VEL_ERROR_DEGENERATE_GEOMETRY As Integer = VEL_ERROR_BASE + 13
    Public Const VEL_ERROR_NOT_COPLANAR As Integer = VEL_ERROR_BASE + 14
    ''' <summary>
    ''' 16015 is distinct from VEL_ERROR_NOT_YET_IMPLEMENTED at 16006 and from V_NOTIMPLEMENTED at
    ''' 3. Each of these three names matches only its own number.
    ''' </summary>
    Public Const VEL_ERROR_NOT_IMPLEMENTED As Integer = VEL_ERROR_BASE + 15
    Public Const VEL_ERROR_TOO_MANY_SOLUTIONS As Integer = VEL_ERROR_BASE + 16

    ''' <summary>
    ''' Offsets on this base run 1 to 11 and 13 to 24, then jump to 101 and run without a gap to
    ''' 177. Offsets 25 to 100 are not used.
    ''' </summary>
    Public Const VOA_ERRORS_BASE As Short = 17000

    ' CADObjectAction Errors
    Public Const VOA_ERROR_NO_ERRORS As Short = 0

    ''' <summary>
    ''' Offsets 1 to 24 use the same order as VGEO 901 to 924, which lets code map between the two
    ''' lists by offset.
    ''' </summary>
    Public Const VOA_ERROR_LINES_NORMAL As Integer = VOA_ERRORS_BASE + 1
    Public Const VOA_ERROR_COINCIDENT_POINTS As Integer = VOA_ERRORS_BASE + 2
    Public Const VOA_ERROR_NOT_COPLANER As Integer = VOA_ERRORS_BASE + 3
    Public Const VOA_ERROR_NO_TANGENCY As Integer = VOA_ERRORS_BASE + 4
    Public Const VOA_ERROR_LINE_LENGTH_ZERO As Integer = VOA_ERRORS_BASE + 5
    Public Const VOA_ERROR_NO_INTERSECTION As Integer = VOA_ERRORS_BASE + 6
    Public Const VOA_ERROR_POINTS_ON_STRAIGHT_LINE As Integer = VOA_ERRORS_BASE + 7
    Public Const VOA_ERROR_POINT_MUST_LIE_ON_ELEMENT As Integer = VOA_ERRORS_BASE + 8
    Public Const VOA_ERROR_LINES_PARALLEL As Integer = VOA_ERRORS_BASE + 9
    Public Const VOA_ERROR_BAD_PARAMETER_VALUES As Integer = VOA_ERRORS_BASE + 10
    Public Const VOA_ERROR_POINT_ON_LINE As Integer = VOA_ERRORS_BASE + 11

    Public Const VOA_ERROR_RADIUS_ZERO As Integer = VOA_ERRORS_BASE + 13
    Public Const VOA_ERROR_CONCENTRIC_CIRCLES As Integer = VOA_ERRORS_BASE + 14
    Public Const VOA_ERROR_SAME_START_END_ANGLE As Integer = VOA_ERRORS_BASE + 15
    Public Const VOA_ERROR_POINT_AT_CENTER As Integer = VOA_ERRORS_BASE + 16
    Public Const VOA_ERROR_ARC_LENGTH_ZERO As Integer = VOA_ERRORS_BASE + 17
    Public Const VOA_ERROR_POLYGON_3_SIDES As Integer = VOA_ERRORS_BASE + 18
    Public Const VOA_ERROR_POLYGON_EVEN_SIDES As Integer = VOA_ERRORS_BASE + 19
    Public Const VOA_ERROR_POLYGON_FILLET_TOO_LARGE As Integer = VOA_ERRORS_BASE + 20
    Public Const VOA_ERROR_GEOMETRY_IMPOSSIBLE As Integer = VOA_ERRORS_BASE + 21
    Public Const VOA_ERROR_INVALID_ELEMENT As Integer = VOA_ERRORS_BASE + 22
    Public Const VOA_ERROR_IDENTICAL_ELLIPSES As Integer = VOA_ERRORS_BASE + 23

    Public Const VOA_ERROR_IDENTICAL_CIRCLES As Integer = VOA_ERRORS_BASE + 24
    ''' <summary>
    ''' The series jumps here from offset 24 to offset 101. From this point names no longer follow
    ''' the VGEO list.
    ''' </summary>
    Public Const VOA_ERROR_VECTOR_NOT_NORMALISED As Integer = VOA_ERRORS_BASE + 101
    Public Const VOA_ERROR_COORDINATE_OUT_OF_RANGE As Integer = VOA_ERRORS_BASE + 102

    Public Const VOA_ERROR_UNKNOWN_ELEMENT_TYPE As Integer = VOA_ERRORS_BASE + 103
    Public Const VOA_ERROR_ELEMENT_LENGTH_ZERO As Integer = VOA_ERRORS_BASE + 104
    Public Const VOA_ERROR_RADIUS_NEGATIVE As Integer = VOA_ERRORS_BASE + 105
    Public Const VOA_ERROR_POINT_NOT_ON_ELEMENT_PLANE As Integer = VOA_ERRORS_BASE + 106
    Public Const VOA_ERROR_VECTORS_NOT_PERPENDICULAR As Integer = VOA_ERRORS_BASE + 107
    Public Const VOA_ERROR_INVALID_DATA As Integer = VOA_ERRORS_BASE + 108

    Public Const VOA_ERROR_POINT_NOT_ON_ELEMENT As Integer = VOA_ERRORS_BASE + 109


    ''' <summary>
    ''' GENERAL_ERROR 17110 and BAD_PARAMETERS 17111 share names with the VEL series, where they are
    ''' 16002 and 16001. Their offsets differ, so the two series cannot be converted by swapping the
    ''' base.
    ''' </summary>
    Public Const VOA_ERROR_GENERAL_ERROR As Integer = VOA_ERRORS_BASE + 110
    Public Const VOA_ERROR_BAD_PARAMETERS As Integer = VOA_ERRORS_BASE + 111
    Public Const VOA_ERROR_USER_ABORT As Integer = VOA_ERRORS_BASE + 112
    Public Const VOA_ERROR_ACTION_NOT_REQUIRED As Integer = VOA_ERRORS_BASE + 113

    Public Const VOA_ERROR_MISSING_INTERMEDIATE_ELEMENTS As Integer = VOA_ERRORS_BASE + 114
    Public Const VOA_ERROR_NOT_ENOUGH_MEMORY As Integer = VOA_ERRORS_BASE + 115

    Public Const VOA_ERROR_DEGENERATE_GEOMETRY As Integer = VOA_ERRORS_BASE + 116
    Public Const VOA_ERROR_MINOR_ERROR As Integer = VOA_ERRORS_BASE + 117

    Public Const VOA_ERROR_NO_UNION As Integer = VOA_ERRORS_BASE + 118
    Public Const VOA_ERROR_CORRUPTED_BODIES As Integer = VOA_ERRORS_BASE + 119

    Public Const VOA_ERROR_SYSTEM_ERROR As Integer = VOA_ERRORS_BASE + 120
    Public Const VOA_ERROR_BAD_TYPE As Integer = VOA_ERRORS_BASE + 121
    Public Const VOA_ERROR_NOT_YET_IMPLEMENTED As Integer = VOA_ERRORS_BASE + 122
    Public Const VOA_ERROR_UNDETERMINED_PLANAR_FACES As Integer = VOA_ERRORS_BASE + 123
    Public Const VOA_ERROR_VALIDATION_FAILURE As Integer = VOA_ERRORS_BASE + 124

    Public Const VOA_ERROR_BODIES_TOO_DISTANT As Integer = VOA_ERRORS_BASE + 125
    Public Const VOA_ERROR_SELF_INTERSECTION As Integer = VOA_ERRORS_BASE + 126

    Public Const VOA_ERROR_DLL_NOT_FOUND As Integer = VOA_ERRORS_BASE + 127
    Public Const VOA_ERROR_DLL_INVALID_VERSION As Integer = VOA_ERRORS_BASE + 128
    Public Const VOA_ERROR_DLL_FUNCTION_NOT_FOUND As Integer = VOA_ERRORS_BASE + 129

    ''' <summary>
    ''' TOO_MANY_SOLUTIONS is 17130 here and 16016 in the VEL series. NOT_ON_ELEMENT 17131 is
    ''' separate from POINT_NOT_ON_ELEMENT 17109 and from VEL_ERROR_NOT_ON_ELEMENT 16009.
    ''' </summary>
    Public Const VOA_ERROR_TOO_MANY_SOLUTIONS As Integer = VOA_ERRORS_BASE + 130
    Public Const VOA_ERROR_NOT_ON_ELEMENT As Integer = VOA_ERRORS_BASE + 131

    ''' <summary>
    ''' The spelling picks the value: VOA_ERROR_NOT_COPLANER is 17003 and VOA_ERROR_NOT_COPLANAR is
    ''' 17132. In the same way, NO_INTERSECTION is 17006 and NO_INTERSECTIONS is 17134.
    ''' </summary>
    Public Const VOA_ERROR_NOT_COPLANAR As Integer = VOA_ERRORS_BASE + 132
    ''' <summary>
    ''' COPLANAR 17133 sits next to NOT_COPLANAR 17132, so the two opposite conditions differ by
    ''' only one.
    ''' </summary>
    Public Const VOA_ERROR_COPLANAR As Integer = VOA_ERRORS_BASE + 133
    Public Const VOA_ERROR_NO_INTERSECTIONS As Integer = VOA_ERRORS_BASE + 134
    Public Const VOA_ERROR_WRONG_NUMBER_OF_INTERSECTIONS As Integer = VOA_ERRORS_BASE + 135
    Public Const VOA_ERROR_EDGES_DOES_NOT_SUBDIVIDE_BODY As Integer = VOA_ERRORS_BASE + 136
    Public Const VOA_ERROR_NOT_ON_FACE As Integer = VOA_ERRORS_BASE + 137

    Public Const VOA_ERROR_NO_PROJECTIONS As Integer = VOA_ERRORS_BASE + 138
    Public Const VOA_ERROR_CREATED_BODY_IS_CORRUPTED As Integer = VOA_ERRORS_BASE + 139
    Public Const VOA_ERROR_CREATED_BODY_IS_SELF_INTERSECTING As Integer = VOA_ERRORS_BASE + 140

    Public Const VOA_ERROR_BODIES_DONT_KNIT As Integer = VOA_ERRORS_BASE + 141
    Public Const VOA_ERROR_NOT_IN_SAME_PART As Integer = VOA_ERRORS_BASE + 142
    Public Const VOA_ERROR_NON_MANIFOLD As Integer = VOA_ERRORS_BASE + 143
    Public Const VOA_ERROR_IMPOSSIBLE_TO_TAPER As Integer = VOA_ERRORS_BASE + 144
    Public Const VOA_ERROR_PROFILE_IS_EMPTY As Integer = VOA_ERRORS_BASE + 145
    Public Const VOA_ERROR_BAD_WEIGHT As Integer = VOA_ERRORS_BASE + 146
    Public Const VOA_ERROR_ARC_PTS_COINCIDENT As Integer = VOA_ERRORS_BASE + 147
    Public Const VOA_ERROR_CURVE_WITH_CORNERS As Integer = VOA_ERRORS_BASE + 148

    Public Const VOA_ERROR_KNOT_DIFF_TOO_SMALL As Integer = VOA_ERRORS_BASE + 149
    Public Const VOA_ERROR_NOTHING_TO_DO As Integer = VOA_ERRORS_BASE + 150
    Public Const VOA_ERROR_AT_LEAST_ONE_SURFACE_IS_RATIONAL As Integer = VOA_ERRORS_BASE + 151
    Public Const VOA_ERROR_AT_LEAST_ONE_SURFACE_IS_NOT_IN_STANDARD_FORM As Integer = VOA_ERRORS_BASE + 152

    Public Const VOA_ERROR_AT_LEAST_ONE_SURFACE_IS_NOT_QUADRANGULAR As Integer = VOA_ERRORS_BASE + 153
    Public Const VOA_ERROR_FINAL_MULTIPLICITY_TOO_BIG As Integer = VOA_ERRORS_BASE + 154
    Public Const VOA_ERROR_DEGREE_TOO_LOW As Integer = VOA_ERRORS_BASE + 155
    Public Const VOA_ERROR_DEGREE_TOO_BIG As Integer = VOA_ERRORS_BASE + 156
    Public Const VOA_ERROR_SURFACES_INCOMPATIBLE As Integer = VOA_ERRORS_BASE + 157

    Public Const VOA_ERROR_MULTIPLICITY_WOULD_BECAME_TOO_BIG As Integer = VOA_ERRORS_BASE + 158
    Public Const VOA_ERROR_NOT_G1 As Integer = VOA_ERRORS_BASE + 159
    Public Const VOA_ERROR_NOT_REPARAMETERISABLE As Integer = VOA_ERRORS_BASE + 160
    Public Const VOA_ERROR_TOLERANCES_TOO_TIGHT As Integer = VOA_ERRORS_BASE + 161
    Public Const VOA_ERROR_DIRECTION_PARALLEL_TO_PLANE As Integer = VOA_ERRORS_BASE + 162

    Public Const VOA_ERROR_3D_FILLET_IS_A_FILLET As Integer = VOA_ERRORS_BASE + 163
    Public Const VOA_ERROR_WRAP_DOES_OVERLAP As Integer = VOA_ERRORS_BASE + 164
    Public Const VOA_ERROR_DEGENERATED_SEGMENT_EXIST As Integer = VOA_ERRORS_BASE + 165

    Public Const VOA_ERROR_POINT_NOT_ON_CURVE As Integer = VOA_ERRORS_BASE + 166
    Public Const VOA_ERROR_POINT_NOT_ON_SURFACE As Integer = VOA_ERRORS_BASE + 167

    Public Const VOA_ERROR_VERTEX_DELETED As Integer = VOA_ERRORS_BASE + 168

    Public Const VOA_ERROR_EMPTY As Integer = VOA_ERRORS_BASE + 169
    Public Const VOA_ERROR_BAD_SYSTEM As Integer = VOA_ERRORS_BASE + 170
    Public Const VOA_ERROR_DEGENERATED_WRAP As Integer = VOA_ERRORS_BASE + 171
    ''' <summary>
    ''' PRESSED_ESCAPE 17172 and USER_ABORT 17112 are separate values, so code that tests for one
    ''' will not match the other.
    ''' </summary>
    Public Const VOA_ERROR_PRESSED_ESCAPE As Integer = VOA_ERRORS_BASE + 172
    Public Const VOA_ERROR_RESULT_LOWER As Integer = VOA_ERRORS_BASE + 173
    Public Const VOA_ERROR_RESULT_UPPER As Integer = VOA_ERRORS_BASE + 174

    Public Const VOA_ERROR_MORE_THAN_ONE_SOLUTION As Integer = VOA_ERRORS_BASE + 175

    Public Const VOA_ERROR_OUT_OF_RANGE As Integer = VOA_ERRORS_BASE + 176

    ''' <summary>
    ''' NULL_VECTOR 17177 is the highest offset in the series, 177, and is separate from
    ''' VGEO_VECTORNULL at 812.
    ''' </summary>
    Public Const VOA_ERROR_NULL_VECTOR As Integer = VOA_ERRORS_BASE + 177

End Module
