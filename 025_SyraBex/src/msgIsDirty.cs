/*
 * Empty marker type whose type alone tells PovGuidelines that a child row changed.
 */
namespace SyraBex
{
    public class msgIsDirty
    {
    }
}
