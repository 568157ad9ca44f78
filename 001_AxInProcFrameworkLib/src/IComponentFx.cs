/*
 * The control's interface as AxInProcComponentFx calls it: AttachInterfaces casts the created
 * control to this type, and each wrapper forwards to one of these members.
 */
namespace InProcFrameworkLib
{
    public interface IComponentFx
    {
        bool CheckExistence();
        string GetVersion();
        string GetLaunchStatus();
        void Load(string pszType, object varOptions);
        void UnLoad();
        object ProcessMethod(string pszMethod, object varArgs);
        void PingResponse();
        void Log(string pszData);
        void SetLogLevel(int nLevel);
    }
}
