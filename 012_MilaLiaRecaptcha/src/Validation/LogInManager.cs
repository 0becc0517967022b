/*
 * Abstract base for login validators that sends failures to a per-session counter and runs
 * ValidateRequest from its constructor. This counter has no timestamps and counts only while
 * SimpleValidationManager.C.Enabled is true.
 */
using System;
using System.Collections.Generic;
using MilaLia.Core.Extensions.Collections;

namespace MilaLia.Recaptcha.Validation
{
    public abstract class LogInManager : SimpleValidationManager
    {
        protected string _sessionId;

        /// <summary>
        /// The lambda captures sessionId, so the base failure callback adds one to this session's
        /// count.
        /// </summary>
        public LogInManager(string sessionId, Action onSuccess) : base(onSuccess, () => RegisterLoginFailure(sessionId))
        {
            _sessionId = sessionId;
            // Runs before any derived constructor body, so fields that a subclass sets in its own
            // constructor are not yet assigned in ValidateRequest.
            ValidateRequest();
        }

        static Dictionary<string, int> LoginFailureRegistry = new Dictionary<string, int>();

        public static void RegisterLoginFailure(string sessionId)
        {
            if (! SimpleValidationManager.C.Enabled) return;
            if (!string.IsNullOrWhiteSpace(sessionId))
                lock (LoginFailureRegistry) LoginFailureRegistry[sessionId] = LoginFailureRegistry.Try(sessionId, 0) + 1;
        }

        public static void RegisterLoginSuccess(string sessionId)
        {
            if (! SimpleValidationManager.C.Enabled) return;
            if (!string.IsNullOrWhiteSpace(sessionId) )
                lock (LoginFailureRegistry) LoginFailureRegistry.Remove(sessionId);
		}

        public static bool IsSuspect(string sessionId)
		{
            if (! SimpleValidationManager.C.Enabled) return false;
            // With the default limit of 3, a session becomes suspect on its third failure; while
            // disabled, the method always returns false.
            lock (LoginFailureRegistry) return LoginFailureRegistry.Try(sessionId, 0) >= C.MaxLoginAttempts;
		}

	}
}
