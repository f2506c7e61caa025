/*
 * Shows developer notice message boxes that name a method needing repair or replacement. Each
 * method displays its box only when an IgnoreLevels list is passed. With the default null nothing
 * happens, and the list's contents are never examined, so even an empty list brings up the box.
 */
using System;
using System.Collections.Generic;
using LanraNix.Utilities.View.WinForms;
using Microsoft.VisualBasic;

namespace LanraNix.Utilities.View.WinForms
{
    public enum EvlebexIgnoreLevelEnum
    {
        NotSet = -1,
        LowestLevel_IgnoreMostOfTheTime = 0,
        CriticalDontIgnore = 9
    }

    public static class SyrarixTemporaryMethods
    {

        public static void NotifyProgrammerToRepairMe(string MethodName, string Message = "", List<EvlebexIgnoreLevelEnum> IgnoreLevels = null)
        {
            if (IgnoreLevels != null)
            {
                // Worked example: MethodName "Save" and Message "x" show the sentence, then a
                // blank line from the two newlines, then "x".
                Interaction.MsgBox(string.Format("{0} might need to be repair or code uncommented.{1}{2}{3}", MethodName, System.Environment.NewLine, System.Environment.NewLine, Message));
            }
        }


        public static void NotifyProgrammerToReplaceMe(string MethodName, List<EvlebexIgnoreLevelEnum> IgnoreLevels = null)
        {
            if (IgnoreLevels != null)
            {
                Interaction.MsgBox(string.Format("{0} needs to be replace with a linq to entities expression", MethodName));
            }
        }

        /// <summary>
        /// Uses the same layout as NotifyProgrammerToRepairMe: a sentence, a blank line, then the
        /// notes.
        /// </summary>
        public static void NotifyProgrammerToReplaceMe(string MethodName, string NotesToProgrammer, List<EvlebexIgnoreLevelEnum> IgnoreLevels = null)
        {
            if (IgnoreLevels != null)
            {
                Interaction.MsgBox(string.Format("{0} might need to be replaced.{1}{2}{3}", MethodName, System.Environment.NewLine, System.Environment.NewLine, NotesToProgrammer));
            }
        }
    }

}
