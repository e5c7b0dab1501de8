/*
 * Holds a two-value yes or no result.
 */
namespace Dialogs
{
    public enum MessageCheckBoxResult
    {
        /// <summary>
        /// Being zero, Yes is this enum's default value.
        /// </summary>
        Yes = 0,
        No = 1
    }
}
