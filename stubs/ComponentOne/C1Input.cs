// Stands in for ComponentOne's C1.Win.C1Input (commercial input controls): the C1TextBox and
// C1DateEdit members the code uses, over the WinForms TextBox. A C1DateEdit holds its date or
// time as text in CustomFormat.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace C1.Win.C1Input
{
    public enum FormatTypeEnum { DefaultFormat, CustomFormat, DateTimeCustom }

    [Flags]
    public enum FormatInfoInheritFlags
    {
        None = 0,
        FormatType = 1,
        CustomFormat = 2,
        NullText = 4,
        EmptyAsNull = 8,
        TrimStart = 16,
        TrimEnd = 32,
        CalendarType = 128,
        All = 255
    }

    [Flags]
    public enum DropDownControlButtonFlags { None = 0, UpDown = 1, DropDown = 2, Modal = 4 }

    public enum PostValidationTypeEnum { ValuesAndIntervals, PostValidatingEvent }

    public class FormatInfo
    {
        public FormatTypeEnum FormatType { get; set; }
        public FormatInfoInheritFlags Inherit { get; set; }
    }

    public class PostValidation
    {
        public PostValidationTypeEnum Validation { get; set; }
    }

    public class DateEditCalendar
    {
        public int DayNameLength { get; set; }
    }

    public class C1TextBox : TextBox, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        public FormatTypeEnum FormatType { get; set; }
        public string CustomFormat { get; set; } = "";
        public string EditMask { get; set; } = "";
        public bool UseColumnStyles { get; set; }
        public Color DisabledForeColor { get; set; }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        public PostValidation PostValidation { get; } = new PostValidation();
    }

    public class C1DateEdit : C1TextBox
    {
        public DateEditCalendar Calendar { get; } = new DateEditCalendar();
        public DropDownControlButtonFlags VisibleButtons { get; set; }
    }
}
