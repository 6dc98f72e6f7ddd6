/*
 * Named integer settings for the grid interop layer; the shown interfaces pass them in place of
 * raw numbers. For example, SubtotalSettings is the Function argument of IvsFlexGrid.Subtotal,
 * SortSettings goes through ColSort, SaveLoadSettings goes to SaveGrid and LoadGrid, and
 * RowStatusSettings goes through RowStatus. Only one member in the file has an explicit value, so
 * each other member's value is its position, counting from zero. That integer is what crosses to
 * the control, so inserting, removing or reordering members changes what every existing caller
 * sends and how values read back are named.
 */
namespace VSFlex6DAO
{
    public enum MergeCompareSettings
    {
        flexMCExact,
        flexMCNoCase,
        flexMCTrimNoCase
    }

    public enum MergeSettings
    {
        flexMergeNever,
        flexMergeFree,
        flexMergeRestrictRows,
        flexMergeRestrictColumns,
        flexMergeRestrictAll,
        flexMergeFixedOnly,
        flexMergeSpill
    }

    public enum MousePointerSettings
    {
        flexDefault,
        flexArrow,
        flexCross,
        flexIBeam,
        flexIcon,
        flexSize,
        flexSizeNESW,
        flexSizeNS,
        flexSizeNWSE,
        flexSizeEW,
        flexUpArrow,
        flexHourglass,
        flexNoDrop,
        flexArrowHourGlass,
        flexArrowQuestion,
        flexSizeAll,
        /// <summary>
        /// flexCustom is pinned to 0x63 (99) and does not follow the count. The members above run
        /// from 0 for flexDefault to 15 for flexSizeAll, so 16 through 98 have no name.
        /// </summary>
        flexCustom = 0x63
    }

    public enum OLEDragModeSettings
    {
        flexOLEDragManual,
        flexOLEDragAutomatic
    }

    public enum OLEDropModeSettings
    {
        flexOLEDropNone,
        flexOLEDropManual,
        flexOLEDropAutomatic
    }

    public enum OutlineBarSettings
    {
        flexOutlineBarNone,
        flexOutlineBarComplete,
        flexOutlineBarSimple,
        flexOutlineBarSymbols,
        flexOutlineBarCompleteLeaf,
        flexOutlineBarSimpleLeaf,
        flexOutlineBarSymbolsLeaf
    }

    public enum OwnerDrawSettings
    {
        flexODNone,
        flexODOver,
        flexODContent,
        flexODComplete,
        flexODOverFixed,
        flexODContentFixed,
        flexODCompleteFixed
    }

    public enum PictureAlignmentSettings
    {
        flexPicAlignLeftTop,
        flexPicAlignLeftCenter,
        flexPicAlignLeftBottom,
        flexPicAlignCenterTop,
        flexPicAlignCenterCenter,
        flexPicAlignCenterBottom,
        flexPicAlignRightTop,
        flexPicAlignRightCenter,
        flexPicAlignRightBottom,
        flexPicAlignStretch,
        flexPicAlignTile
    }

    public enum PictureTypeSettings
    {
        flexPictureColor,
        flexPictureMonochrome
    }

    /// <summary>
    /// Read and written per row by get_RowStatus and set_RowStatus, with values 0 to 3 in the order
    /// listed.
    /// </summary>
    public enum RowStatusSettings
    {
        flexrsNew,
        flexrsUpdated,
        flexrsModified,
        flexrsDeleted
    }

    /// <summary>
    /// Passed as SaveWhat to IvsFlexGrid.SaveGrid and as LoadWhat to LoadGrid. By position,
    /// flexFileAll is 0 and flexFileTabText is 4.
    /// </summary>
    public enum SaveLoadSettings
    {
        flexFileAll,
        flexFileData,
        flexFileFormat,
        flexFileCommaText,
        flexFileTabText
    }

    public enum ScrollBarsSettings
    {
        flexScrollBarNone,
        flexScrollBarHorizontal,
        flexScrollBarVertical,
        flexScrollBarBoth
    }

    public enum SelModeSettings
    {
        flexSelectionFree,
        flexSelectionByRow,
        flexSelectionByColumn,
        flexSelectionListBox
    }

    public enum ShowSelSettings
    {
        flexHighlightNever,
        flexHighlightAlways,
        flexHighlightWithFocus
    }

    /// <summary>
    /// Used by get_ColSort and set_ColSort. flexSortNone is 0 and flexSortUseColSort is 10. A value
    /// outside 0..10 read back from the control still converts to this enum type but matches no
    /// named member, so a switch over the names needs a default branch.
    /// </summary>
    public enum SortSettings
    {
        flexSortNone,
        flexSortGenericAscending,
        flexSortGenericDescending,
        flexSortNumericAscending,
        flexSortNumericDescending,
        flexSortStringNoCaseAscending,
        flexSortStringNoCaseDescending,
        flexSortStringAscending,
        flexSortStringDescending,
        flexSortCustom,
        flexSortUseColSort
    }

    public enum StringErrorSettings
    {
        flexErrNone,
        flexErrOutOfMemory,
        flexErrSquareB,
        flexErrCurlyB,
        flexErrBadPattern,
        flexErrBadTagIndex,
        flexErrNoMatch,
        flexErrInvalidMatchIndex
    }

    public enum SubtotalPositionSettings
    {
        flexSTBelow,
        flexSTAbove
    }

    /// <summary>
    /// Subtotal takes one of these as Function, from flexSTNone at 0 to flexSTVar at 9.
    /// </summary>
    public enum SubtotalSettings
    {
        flexSTNone,
        flexSTClear,
        flexSTSum,
        flexSTPercent,
        flexSTCount,
        flexSTAverage,
        flexSTMax,
        flexSTMin,
        flexSTStd,
        flexSTVar
    }

    public enum TabBehaviorSettings
    {
        flexTabControls,
        flexTabCells
    }

    public enum TextStyleSettings
    {
        flexTextFlat,
        flexTextRaised,
        flexTextInset,
        flexTextRaisedLight,
        flexTextInsetLight
    }
}
