/*
 * Counts failed logins per session id in a static in-memory dictionary and reports a session as
 * blocked once it reaches the limit and its last failure is recent. Limits live in C, built once
 * by GetConfig when the type initializes. Every access to the dictionary locks on the dictionary
 * itself.
 */
using System;
using System.Collections.Generic;
using MilaLia.Recaptcha.Configuration;

namespace MilaLia.Recaptcha.Validation
{
    public class FailedAttemptsManager
    {

        public class Config {
            public int MaxLoginAttempts { get; set; }
            public int MinutesToWait { get; set; }
        }

        /// <summary>
        /// Item1 holds the failure count and Item2 the time of the latest failure; entries last for
        /// the life of the process unless RegisterLoginSuccess removes them.
        /// </summary>
        static Dictionary<string, Tuple<int, DateTime>> LoginFailureRegistry2 = new Dictionary<string, Tuple<int, DateTime>>();
        public static Config C = FailedAttemptsManager.GetConfig();

        public static void RegisterLoginFailure(string sessionId)
        {
            // find current num of attempts and add +1
            if (!string.IsNullOrWhiteSpace(sessionId)) {
                lock (LoginFailureRegistry2)
                if (LoginFailureRegistry2.ContainsKey(sessionId)){
                    var attemptCount = LoginFailureRegistry2[sessionId];
                    // Every later failure adds one and restarts the waiting window from now.
                    LoginFailureRegistry2[sessionId] =  Tuple.Create<int,DateTime>(attemptCount.Item1 + 1, DateTime.Now);
                }
                else
                {
                    // A first failure stores 0, so with a limit of 5 the count reaches 5 on the
                    // sixth failure.
                    LoginFailureRegistry2[sessionId] =  Tuple.Create<int,DateTime>(0, DateTime.Now);
                }
            }
        }

        public static void RegisterLoginSuccess(string sessionId)
        {
            if (!string.IsNullOrWhiteSpace(sessionId) ){
                lock (LoginFailureRegistry2)
                LoginFailureRegistry2.Remove(sessionId);
	        }
		}

        public static bool IsBlocked(string sessionId)
		{
            Tuple<int, DateTime> registro;
            lock (LoginFailureRegistry2)
            {
                if(! LoginFailureRegistry2.ContainsKey(sessionId)) return false;
                registro = LoginFailureRegistry2[sessionId];
            }
            // Example: a count of 5, a last failure 3 minutes ago and a 10-minute wait give true.
            // After 10 minutes it gives false, but the entry stays, so the next failure blocks
            // again.
            return registro.Item1 >= C.MaxLoginAttempts && (DateTime.Now - registro.Item2).TotalMinutes < C.MinutesToWait;
        }
	




        private static Config GetConfig()
        {
            var result = new Config(){
                MinutesToWait = 10,
                MaxLoginAttempts = 5
            };

            var sourceConfig = Service.GetConfiguration();
            // Only an enabled stored configuration replaces the attempt limit of 5; MinutesToWait
            // is always 10, and ReloadConfiguration does not refresh C.
            if(sourceConfig.Enabled) result.MaxLoginAttempts = sourceConfig.MaxLoginAttempts;
            
            return result;

        }
    }
}
